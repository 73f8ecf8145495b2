' Edits one patient record through text boxes and a date picker bound to a BindingSource that the
' caller passes in, so typed values flow into that source's current item instead of being copied
' out by this form. Close and Cancel only set the dialog result and close, which leaves the caller
' to act on it. Focusing a text box shows the soft input panel and scrolls Panel1 to that box.
' Each time the panel is shown or hidden, Panel1 is resized from the shared UseableScreen and
' PanelHeight values.
Imports Microsoft.WindowsCE.Forms


Public Class frmAddPatient

    Private CurrentBindingSource As BindingSource

    ''' <summary>
    ''' Edits land on whichever item is current in the source, and the bindings are added after
    ''' InitializeComponent because the controls exist only from then.
    ''' </summary>
    Public Sub New(ByVal bsource As BindingSource)
        CurrentBindingSource = bsource
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        txtPatientFirstName.DataBindings.Add("Text", CurrentBindingSource, "PatientFirstName")

        txtPatientSurname.DataBindings.Add("Text", CurrentBindingSource, "PatientSurname")

        txtPatientAddress1.DataBindings.Add("Text", CurrentBindingSource, "PatientAddress1")

        txtPatientAddress2.DataBindings.Add("Text", CurrentBindingSource, "PatientAddress2")

        txtPatientTown.DataBindings.Add("Text", CurrentBindingSource, "PatientTown")

        txtPatientCounty.DataBindings.Add("Text", CurrentBindingSource, "PatientCounty")

        txtPatientPostCode.DataBindings.Add("Text", CurrentBindingSource, "PatientPostCode")

        txtPatientMobileNo.DataBindings.Add("Text", CurrentBindingSource, "PatientMobileNo")

        dtpPatientDoB.DataBindings.Add("Text", CurrentBindingSource, "PatientDoB")

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Example: with UseableScreen at 268 and an input panel 80 high, Panel1 shrinks to 188 while
    ''' the panel is up and returns to 268 when it goes down.
    ''' </summary>
    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged
        PanelHeight = InputPanel1.Bounds.Height
        If InputPanel1.Enabled = True Then
            Panel1.Height = UseableScreen - PanelHeight
        Else
            Panel1.Height = UseableScreen
        End If
    End Sub

    ''' <summary>
    ''' Sizes Panel1 once at start, because EnabledChanged fires only on a later change.
    ''' </summary>
    Private Sub frmAddPatient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sipChange(sender, e)
    End Sub

    ''' <summary>
    ''' Each GotFocus handler stores the box's Y in the shared yPos before scrolling, because
    ''' AutoScrollForm reads it from there.
    ''' </summary>
    Private Sub txtPatientFirstName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPatientFirstName.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPatientFirstName.Location.Y

        AutoScrollForm()
    End Sub

    Private Sub txtPatientAddress1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPatientAddress1.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPatientAddress1.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtPatientAddress2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPatientAddress2.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPatientAddress2.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtPatientCounty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPatientCounty.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPatientCounty.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtPatientMobileNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPatientMobileNo.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPatientMobileNo.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtPatientPostCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPatientPostCode.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPatientPostCode.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtPatientTown_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPatientTown.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPatientTown.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub txtPatientSurname_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPatientSurname.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPatientSurname.Location.Y
        AutoScrollForm()
    End Sub

    ''' <summary>
    ''' AutoScrollPosition reads back as zero or negative, so subtracting it adds the current
    ''' scroll: a box drawn at 30 in a panel scrolled by 50 gives 80, its offset in the unscrolled
    ''' content.
    ''' </summary>
    Sub AutoScrollForm()
        ' Scroll the form so that the control receiving 
        ' the focus is visible directly above the SIP.
        Panel1.AutoScrollPosition = New Point(0, yPos - Panel1.AutoScrollPosition.Y)
    End Sub
End Class
