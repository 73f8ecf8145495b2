''' <summary>
''' Edits one surgery record. The constructor binds eight text boxes to fields of the caller's
''' BindingSource, so what is typed goes into that source's current item, and the menu closes the
''' form with OK or Cancel for the caller to act on. Showing or hiding the soft input panel resizes
''' Panel1 to fit the screen space left. Each box's GotFocus handler raises the panel and scrolls
''' Panel1 so that box sits at the top. The handlers share yPos, PanelHeight and UseableScreen, none
''' of which is declared in this class.
''' </summary>
Public Class frmAddSurgery

    Dim CurrentBindingSource As BindingSource

    Public Sub New(ByVal bsource As BindingSource)
        MyBase.New()

        ' The source is stored before InitializeComponent, and the bindings are added only after
        ' it, because the text boxes do not exist until that call.
        CurrentBindingSource = bsource

        Me.InitializeComponent()

        ' Each binding ties a box's Text to the named column of the source's current item, so
        ' moving the source's position changes what every box shows.
        Me.txtSurgeryName.DataBindings.Add("Text", CurrentBindingSource, "SurgeryName")
        Me.txtSurgeryAddress1.DataBindings.Add("Text", CurrentBindingSource, "SurgeryAddress1")
        Me.txtSurgeryAddress2.DataBindings.Add("Text", CurrentBindingSource, "SurgeryAddress2")
        Me.txtSurgeryTown.DataBindings.Add("Text", CurrentBindingSource, "SurgeryTown")
        Me.txtSurgeryCounty.DataBindings.Add("Text", CurrentBindingSource, "SurgeryCounty")
        Me.txtSurgeryPostCode.DataBindings.Add("Text", CurrentBindingSource, "SurgeryPostCode")
        Me.txtSurgeryPhone.DataBindings.Add("Text", CurrentBindingSource, "SurgeryPhone")
        Me.txtSurgeryAltPhone.DataBindings.Add("Text", CurrentBindingSource, "SurgeryAltPhone")


        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        ' The caller reads DialogResult after ShowDialog to tell Close from Cancel.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub mnuCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub sipChange(ByVal sender As Object, ByVal e As EventArgs) Handles InputPanel1.EnabledChanged

        ' The height is read on every change, so the resize uses the panel's current size.
        PanelHeight = InputPanel1.Bounds.Height

        Select Case InputPanel1.Enabled

            Case Is = True
                ' For example, with UseableScreen at 268 and the input panel 80 high, Panel1
                ' becomes 188 high and scrolls instead of being covered.
                Panel1.Height = UseableScreen - PanelHeight

            Case Is = False
                Panel1.Height = UseableScreen

        End Select

    End Sub

    Private Sub frmAddSurgery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' This runs once at load, so Panel1 matches the input panel's starting state before any
        ' box gets focus.
        sipChange(sender, e)

    End Sub

    Public Sub AutoScrollForm()

        ' The AutoScrollPosition getter returns the offset as a negative number, and a control's
        ' Location moves with the scroll. If the panel is scrolled 40 down, Y is -40, and a box
        ' shown at 100 gives the point (0, 140), its true offset.
        Panel1.AutoScrollPosition = New Point(0, yPos - Panel1.AutoScrollPosition.Y)

    End Sub

    Private Sub txtSurgeryAddress1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSurgeryAddress1.GotFocus

        ' The panel is enabled first, so EnabledChanged runs sipChange and shrinks Panel1 before
        ' the scroll. If the panel is already enabled, no event fires and the height stays as it
        ' is.
        InputPanel1.Enabled = True
        yPos = Me.txtSurgeryAddress1.Location.Y
        AutoScrollForm()

    End Sub

    Private Sub txtSurgeryAddress2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSurgeryAddress2.GotFocus

        InputPanel1.Enabled = True
        yPos = Me.txtSurgeryAddress2.Location.Y
        AutoScrollForm()

    End Sub

    Private Sub txtSurgeryAltPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSurgeryAltPhone.GotFocus

        InputPanel1.Enabled = True
        yPos = Me.txtSurgeryAltPhone.Location.Y
        AutoScrollForm()

    End Sub

    Private Sub txtSurgeryCounty_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSurgeryCounty.GotFocus

        InputPanel1.Enabled = True
        yPos = Me.txtSurgeryCounty.Location.Y
        AutoScrollForm()

    End Sub

    Private Sub txtSurgeryName_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSurgeryName.GotFocus

        InputPanel1.Enabled = True
        yPos = Me.txtSurgeryName.Location.Y
        AutoScrollForm()

    End Sub

    Private Sub txtSurgeryPhone_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSurgeryPhone.GotFocus

        InputPanel1.Enabled = True
        yPos = Me.txtSurgeryPhone.Location.Y
        AutoScrollForm()

    End Sub

    Private Sub txtSurgeryPostCode_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSurgeryPostCode.GotFocus

        InputPanel1.Enabled = True
        yPos = Me.txtSurgeryPostCode.Location.Y
        AutoScrollForm()

    End Sub

    Private Sub txtSurgeryTown_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSurgeryTown.GotFocus

        InputPanel1.Enabled = True
        yPos = Me.txtSurgeryTown.Location.Y
        AutoScrollForm()

    End Sub

End Class
