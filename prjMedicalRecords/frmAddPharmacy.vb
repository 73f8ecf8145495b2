''' <summary>
''' Edits one pharmacy record through a BindingSource handed in by the caller, binding each text box
''' to a column of its current row so typing writes straight into the bound data. The two menu
''' handlers only close the form with an OK or Cancel DialogResult and leave the bound edits as they
''' are. Each text box's GotFocus handler shows the soft input panel and scrolls Panel1 so that box
''' comes to the top, while the input panel's EnabledChanged handler shrinks Panel1 by the panel's
''' height. PanelHeight, UseableScreen and yPos are shared members declared outside this class.
''' </summary>
Public Class frmAddPharmacy

    ''' <summary>
    ''' The caller's BindingSource, whose current item is the row all seven text boxes edit.
    ''' </summary>
    Private CurrentBindingSource As BindingSource

#Region "Constructor - Add BindingSource to Form"
    Public Sub New(ByVal bsource As BindingSource)
        'Set the CurrentBindingSource to the BindingSource passed in from the Pharmacy Form
        CurrentBindingSource = bsource
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        'Bind values to controls on the form from the necessary columns
        ' on the BindingSource object.
        txtPharmacyName.DataBindings.Add("Text", CurrentBindingSource, "PharmacyName")
        txtPharmacyAddress1.DataBindings.Add("Text", CurrentBindingSource, "PharmacyAddress1")
        txtPharmacyAddress2.DataBindings.Add("Text", CurrentBindingSource, "PharmacyAddress2")
        txtPharmacyTown.DataBindings.Add("Text", CurrentBindingSource, "PharmacyTown")
        txtPharmacyCounty.DataBindings.Add("Text", CurrentBindingSource, "PharmacyCounty")
        txtPharmacyPostCode.DataBindings.Add("Text", CurrentBindingSource, "PharmacyPostCode")
        ' The phone box binds to the PharmacyNumber column.
        txtPharmacyPhone.DataBindings.Add("Text", CurrentBindingSource, "PharmacyNumber")
    End Sub
#End Region

#Region "Close (Return) the form (mnuClose_Click)"
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        ' Neither this nor the Cancel handler ends or cancels the edit on the BindingSource, so
        ' only the returned DialogResult tells the two apart.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
#End Region

#Region "Cancel Button (mnuCancel_Click)"
    Private Sub mnuCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region "Set the screen height with SIP"
    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged

        ' The height is read on every change; e.g. with UseableScreen 268 and an input panel 80
        ' high, Panel1 becomes 188.
        PanelHeight = InputPanel1.Bounds.Height

        If InputPanel1.Enabled Then
            Panel1.Height = UseableScreen - PanelHeight
        Else
            Panel1.Height = UseableScreen
        End If

    End Sub

#End Region

#Region "Load the form and look at the SIP change"
    Private Sub frmAddPharmacy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs the same sizing at load so Panel1 fits whether or not the input panel is already
        ' up.
        sipChange(sender, e)
    End Sub
#End Region

#Region "Autoscroll the screen"
    Public Sub AutoScrollForm()
        ' AutoScrollPosition reads back a negative Y, so subtracting it adds the current offset;
        ' e.g. scrolled 40 down, a box shown at 110 gives 150, its unscrolled top.
        Panel1.AutoScrollPosition = New Drawing.Point(0, yPos - Panel1.AutoScrollPosition.Y)
    End Sub
#End Region

#Region "GotFocus events for all the textboxes & comboboxes (+ AutoScroll)"
    Private Sub txtPharmacyAddress1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPharmacyAddress1.GotFocus
        ' Every text box repeats these steps; yPos must be set before AutoScrollForm reads it.
        InputPanel1.Enabled = True
        yPos = txtPharmacyAddress1.Location.Y()

        AutoScrollForm()
    End Sub

    Private Sub txtPharmacyAddress2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPharmacyAddress2.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPharmacyAddress2.Location.Y()

        AutoScrollForm()
    End Sub

    Private Sub txtPharmacyCounty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPharmacyCounty.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPharmacyCounty.Location.Y()

        AutoScrollForm()
    End Sub

    Private Sub txtPharmacyName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPharmacyName.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPharmacyName.Location.Y()

        AutoScrollForm()
    End Sub

    Private Sub txtPharmacyPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPharmacyPhone.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPharmacyPhone.Location.Y()

        AutoScrollForm()
    End Sub

    Private Sub txtPharmacyPostCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPharmacyPostCode.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPharmacyPostCode.Location.Y()

        AutoScrollForm()
    End Sub

    Private Sub txtPharmacyTown_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPharmacyTown.GotFocus
        InputPanel1.Enabled = True
        yPos = txtPharmacyTown.Location.Y()

        AutoScrollForm()
    End Sub
#End Region

End Class
