Public Class frmAddDoctor
    Private CurrentBindingSource As BindingSource

    ''' <summary>
    ''' Edits go straight into the caller's current record through bsource, not into this form's own
    ''' binding source.
    ''' </summary>
    Public Sub New(ByVal bsource As BindingSource)
        CurrentBindingSource = bsource
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        txtDoctorName.DataBindings.Add("Text", CurrentBindingSource, "DoctorName")
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    ''' <summary>
    ''' Shrinks the panel by the keyboard height so the fields stay above it, e.g. 268 usable with
    ''' an 80-high keyboard gives 188.
    ''' </summary>
    Private Sub sipChange(ByVal sender As Object, ByVal e As EventArgs) Handles InputPanel1.EnabledChanged
        PanelHeight = InputPanel1.Bounds.Height
        If InputPanel1.Enabled Then
            Panel1.Height = UseableScreen - PanelHeight
        Else
            Panel1.Height = UseableScreen
        End If
    End Sub

    ''' <summary>
    ''' EnabledChanged fires only on a change, so the starting height is set here.
    ''' </summary>
    Private Sub frmAddDoctor_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        sipChange(sender, e)
    End Sub

    Private Sub txtDoctorName_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtDoctorName.GotFocus
        'turn on the sip
        InputPanel1.Enabled = True

        'Store the y position for scrolling
        yPos = txtDoctorName.Location.Y

        'When a textbox gets focus... scroll to that textbox
        AutoScrollForm()
    End Sub

    ''' <summary>
    ''' Location.Y already includes the scroll and AutoScrollPosition.Y reads back negative, so this
    ''' is the unscrolled position: scrolled by 40, Location.Y -5 gives 35.
    ''' </summary>
    Public Sub AutoScrollForm()
        Panel1.AutoScrollPosition = New Point(0, yPos - Panel1.AutoScrollPosition.Y)
    End Sub
End Class
