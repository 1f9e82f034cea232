' Create message box class for common messages to obtain harmonics in the messages
Public Class Message
	Public Enum Text
		SaveOkCancel
	End Enum
	Private Shared arrTexts() As String = {"Vil du gemme grafen inden du lukker?"}
	Private Shared arrButtons() As System.Windows.Forms.MessageBoxButtons = {MessageBoxButtons.YesNoCancel}
	Public Shared Function show(ByVal pointer As Text) As System.Windows.Forms.DialogResult
		' Texts and buttons are picked by the enum's value, so each new Text member needs an entry
		' at the same position in both arrays.
		Return MessageBox.Show(arrTexts(pointer), "", arrButtons(pointer))
	End Function
End Class
