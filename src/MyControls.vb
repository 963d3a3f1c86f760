''' <summary>
''' Subclasses of the standard TextBox, Button and ComboBox that add no members.
''' </summary>
Public Class MyTextBox
    Inherits TextBox
End Class

Public Class MyButton
    Inherits Button
End Class

Public Class MyComboBox
    Inherits ComboBox
End Class
