' Stand-in for the MetroFramework library (not served by any registry here): the enums and the
' form that the program's designer files use, each on its Windows Forms counterpart.

Public Enum MetroLabelSize
    Small
    Medium
    Tall
End Enum

Public Enum MetroLabelWeight
    Light
    Regular
    Bold
End Enum

Public Enum MetroTileTextWeight
    Light
    Regular
    Bold
End Enum

Namespace Drawing
    Public Enum MetroBorderStyle
        None
        FixedSingle
    End Enum
End Namespace

Namespace Forms
    Public Class MetroForm
        Inherits Form

        Public Property BorderStyle As Drawing.MetroBorderStyle

        ''' <summary>Whether the user can resize and maximize the window.</summary>
        Public Property Resizable As Boolean
            Get
                Return FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
            End Get
            Set(value As Boolean)
                FormBorderStyle = If(value, System.Windows.Forms.FormBorderStyle.Sizable, System.Windows.Forms.FormBorderStyle.FixedSingle)
                MaximizeBox = value
            End Set
        End Property
    End Class
End Namespace
