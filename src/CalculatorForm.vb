''' <summary>
''' Windows Forms form whose constructor sets its background to the black calculator image from the
''' project resources.
''' </summary>
Public Class CalculatorForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.BackgroundImage = My.Resources.CalculatorBackgroundBlack
    End Sub
End Class
