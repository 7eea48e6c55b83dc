' Stand-in for the MaterialSkin library, which no registry reachable here serves: the controls
' that Form1.Designer.vb creates, on the plain Windows Forms controls they stand for, with only
' the members the designer sets that the base control lacks. They keep the plain Windows Forms look.
Namespace Global.MaterialSkin

    Public Enum MouseState
        HOVER
    End Enum

End Namespace

Namespace Global.MaterialSkin.Controls

    Public Class MaterialFlatButton
        Inherits Button
        Public Property Depth As Integer
        Public Property MouseState As MouseState
        Public Property Primary As Boolean
    End Class

    Public Class MaterialLabel
        Inherits Label
        Public Property Depth As Integer
        Public Property MouseState As MouseState
    End Class

    Public Class MaterialSingleLineTextField
        Inherits TextBox
        Public Property Depth As Integer
        Public Property MouseState As MouseState
        Public Property Hint As String
    End Class

    Public Class MaterialCheckBox
        Inherits CheckBox
        Public Property Depth As Integer
        Public Property MouseState As MouseState
        Public Property MouseLocation As System.Drawing.Point
        Public Property Ripple As Boolean
    End Class

End Namespace
