''' <summary>
''' Pairs a toggle with a label that reads On or Off to match its state. Once SetLngObj supplies a
''' language object, the label text is looked up by key, with On and Off as the fallbacks. Each
''' change of the inner toggle refreshes the label and then passes CheckedChanged on to the
''' container. Checked reads and writes the inner toggle directly.
''' </summary>
Public Class ToggleControl 
    Dim mLng As Telratro.ClsLanguage = Nothing
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        If MetroToggle1.Checked Then
            MetroLabel1.Text = "On"
        Else
            MetroLabel1.Text = "Off"
        End If

    End Sub
    ''' <summary>
    ''' The label is refreshed at once because the constructor already set English text. obj must
    ''' not be Nothing, since GetText is called on it here.
    ''' </summary>
    Public Sub SetLngObj(ByRef obj As Telratro.ClsLanguage)
        mLng = obj
        If MetroToggle1.Checked Then
            MetroLabel1.Text = mLng.GetText("TOGGLE_ON", "On")
        Else
            MetroLabel1.Text = mLng.GetText("TOGGLE_OFF", "Off")
        End If
    End Sub
    Public Event CheckedChanged(ByVal sender As Object, e As EventArgs)

    Private Sub MetroToggle1_CheckedChanged(sender As Object, e As EventArgs) Handles MetroToggle1.CheckedChanged
        ' Until SetLngObj is called, fixed English text is used.
        If mLng IsNot Nothing Then
            If MetroToggle1.Checked Then
                MetroLabel1.Text = mLng.GetText("TOGGLE_ON", "On")
            Else
                MetroLabel1.Text = mLng.GetText("TOGGLE_OFF", "Off")
            End If
        Else
            If MetroToggle1.Checked Then
                MetroLabel1.Text = "On"
            Else
                MetroLabel1.Text = "Off"
            End If
        End If
        ' The sender passed on is the inner toggle, not this control.
        RaiseEvent CheckedChanged(sender, e)
    End Sub
    Public Property Checked As Boolean
        Get
            Return Me.MetroToggle1.Checked
        End Get
        Set(ByVal value As Boolean)
            Me.MetroToggle1.Checked = value
        End Set
    End Property
End Class
