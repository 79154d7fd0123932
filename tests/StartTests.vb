''' <summary>
''' Runs the application's Main and expects only the Product Activation dialog before it returns.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartShowsTheProductActivationAndEnds()
        Using answers As New ModalAnswers()
            Sys_Optimizer_1._0.My.MyApplication.Main(New String() {})
            Assert.Equal({"Product Activation"}, answers.Titles)
        End Using
    End Sub
End Class
