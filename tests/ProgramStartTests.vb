''' <summary>
''' Checks that application startup makes Steps_1_and_2 the main form and leaves a Step_3 window
''' open, closing both afterward.
''' </summary>
<Collection("Windows")>
Public Class ProgramStartTests

    Friend Class StartingApplication
        Inherits Global.MDT_EasyShutDown_Installer.My.MyApplication

        ''' <summary>
        ''' Runs the protected OnCreateMainForm hook directly, so the form is built without starting
        ''' the application's message loop.
        ''' </summary>
        Friend Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartOpensStepsOneAndTwoAsMainFormAndStepThree()
        Dim mainForm As Form = New StartingApplication().CreateMainForm()
        Dim stepThree As Form = Application.OpenForms.OfType(Of Step_3)().FirstOrDefault()
        Try
            Assert.IsType(Of Steps_1_and_2)(mainForm)
            Assert.NotNull(stepThree)
        Finally
            mainForm.Close()
            stepThree?.Close()
        End Try
    End Sub
End Class
