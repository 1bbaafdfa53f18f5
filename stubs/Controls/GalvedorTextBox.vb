' STAND-IN for the numeric text box MILTextBox.GalvedorTextBox, an outside library that cannot be
' had here: a TextBox that takes only the keys of a number, with the MinValue and MaxValue that the
' forms set.
Namespace MILTextBox

    Public Class GalvedorTextBox
        Inherits TextBox

        Public Property MaxValue As Double
        Public Property MinValue As Double

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse "-.,".Contains(e.KeyChar)) Then e.Handled = True
            MyBase.OnKeyPress(e)
        End Sub

    End Class

End Namespace
