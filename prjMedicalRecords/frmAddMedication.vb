Public Class frmAddMedication
    Private CurrentBindingSource As BindingSource

    ''' <summary>
    ''' Both text boxes write into the caller's current record through bsource, so that record must
    ''' have MedicationTitle and MedicationStrength columns.
    ''' </summary>
    Public Sub New(ByVal bsource As BindingSource)
        CurrentBindingSource = bsource
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        txtMedicationTitle.DataBindings.Add("Text", CurrentBindingSource, "MedicationTitle")
        txtMedicationStrength.DataBindings.Add("Text", CurrentBindingSource, "MedicationStrength")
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
    ''' Shrinks the panel by the keyboard height, e.g. 268 usable with an 80-high keyboard gives
    ''' 188.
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
    Private Sub frmAddMedication_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        sipChange(sender, e)
    End Sub

    ''' <summary>
    ''' Scrolled by 40, a box at 35 shows at Location.Y -5, and -5 minus -40 gives 35, its top.
    ''' </summary>
    Public Sub AutoScrollForm()
        Panel1.AutoScrollPosition = New Point(0, yPos - Panel1.AutoScrollPosition.Y)
    End Sub

    ''' <summary>
    ''' yPos must be set before AutoScrollForm, which reads it.
    ''' </summary>
    Private Sub txtMedicationTitle_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtMedicationTitle.GotFocus
        'turn on the sip
        InputPanel1.Enabled = True

        'Store the y position for scrolling
        yPos = txtMedicationTitle.Location.Y

        'When a textbox gets focus... scroll to that textbox
        AutoScrollForm()
    End Sub

    Private Sub txtMedicationStrength_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtMedicationStrength.GotFocus
        'turn on the sip
        InputPanel1.Enabled = True

        'Store the y position for scrolling
        yPos = txtMedicationStrength.Location.Y

        'When a textbox gets focus... scroll to that textbox
        AutoScrollForm()
    End Sub
End Class
