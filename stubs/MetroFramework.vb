' Stand-in for MetroFramework (a WinForms theme library that no registry here serves): the form,
' date picker and check box that the screens use, as the plain WinForms controls they extend.
Namespace MetroFramework
    Public Enum MetroCheckBoxSize
        Medium
    End Enum

    Public Enum MetroCheckBoxWeight
        Light
    End Enum
End Namespace

Namespace MetroFramework.Forms
    Public Class MetroForm
        Inherits Form
    End Class
End Namespace

Namespace MetroFramework.Controls
    Public Class MetroDateTime
        Inherits DateTimePicker
    End Class

    Public Class MetroCheckBox
        Inherits CheckBox
        Public Property FontSize As MetroCheckBoxSize
        Public Property FontWeight As MetroCheckBoxWeight
        Public Property UseSelectable As Boolean
    End Class
End Namespace
