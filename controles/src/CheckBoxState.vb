''' <summary>
''' Names the states a check box can take, with None as the zero default value.
''' </summary>
Public Enum CheckBoxState As Integer
    None = 0
    Unchecked = 1
    [Checked] = 2
    Indeterminate = 3
End Enum
