''' <summary>
''' Checks that the startup form gets a bitmap background. Reflection calls the framework's
''' non-public OnCreateMainForm, then reads the non-public MainForm property, so CType throws if the
''' main form is not a CalculatorForm.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub MainFormCarriesTheCalculatorBackground()
        Dim app = Global.My.Application
        Dim framework = GetType(WindowsFormsApplicationBase)
        framework.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Using form = CType(framework.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app), Global.CalculatorForm)
            Assert.IsType(Of Bitmap)(form.BackgroundImage)
        End Using
    End Sub
End Class
