' Stand-in for the OpenNETCF Smart Device Framework's Windows Forms controls, which no package
' registry serves: only the members the program's designers set. Each control is the desktop
' control it extends; the extra properties keep their value.
Imports System.Drawing
Imports System.Windows.Forms

Namespace OpenNETCF.Windows.Forms

    Public Enum CharacterCasing
        Normal = System.Windows.Forms.CharacterCasing.Normal
    End Enum

    Public Class Button2
        Inherits Button

        Public Property BorderColor As Color
        Public Property BorderStyle As BorderStyle
        Public Property DisabledBorderColor As Color
        Public Property DisabledForeColor As Color
        Public Property TransparentImage As Boolean
    End Class

    Public Class PictureBox2
        Inherits PictureBox
    End Class

    Public Class TextBox2
        Inherits TextBox

        Public Shadows Property CharacterCasing As CharacterCasing
            Get
                Return CType(MyBase.CharacterCasing, CharacterCasing)
            End Get
            Set(ByVal value As CharacterCasing)
                MyBase.CharacterCasing = CType(value, System.Windows.Forms.CharacterCasing)
            End Set
        End Property
    End Class

    Public Class GroupBox
        Inherits System.Windows.Forms.GroupBox

        Public Property BorderStyle As BorderStyle
    End Class

End Namespace
