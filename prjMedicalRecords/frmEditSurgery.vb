Imports System.Windows.Forms.Form
Public Class frmEditSurgery
    Private Shared defaultInstance As frmEditSurgery

    'ClosingHandler to save changes if the form is closed
    Private Sub frmEditSurgery_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Pending text box edits are pushed into the bound row on every close, including through
        ' mnuClose. No database write happens here.
        Me.TblSurgeryBindingSource.EndEdit()
        Return
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        ' Closing runs the Closing handler, which commits the edits.
        Me.Close()
        Return
    End Sub

    ' Input panel event handler
    Private Sub sipChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged
        'Get the current height of the input panel before adjusting
        mdlGlobals.PanelHeight = Me.InputPanel1.Bounds.Height
        'Set the height according to  panel moving up or down
        If InputPanel1.Enabled Then
            ' The panel shrinks by the keyboard's height so fields hidden behind it can still be
            ' scrolled into view.
            Panel1.Height = mdlGlobals.UseableScreen - mdlGlobals.PanelHeight
        Else
            Panel1.Height = mdlGlobals.UseableScreen
        End If 'End If

    End Sub 'End sipChange

    'Sub to auto scroll the selected controls into sight
    Public Sub AutoScrollForm()
        ' AutoScrollPosition reads back as a negative offset but takes a positive one, and
        ' Location.Y is relative to the scrolled view. For example, when scrolled down 50, a box
        ' at 138 reports 88, and 88 - (-50) = 138 scrolls it to the top.
        Me.Panel1.AutoScrollPosition = New Point(0, mdlGlobals.yPos - Me.Panel1.AutoScrollPosition.Y)
        Return
    End Sub

    ''' <summary>
    ''' yPos must be set before AutoScrollForm, which reads it from the shared global.
    ''' </summary>
    Private Sub SurgeryAddress1TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SurgeryAddress1TextBox.GotFocus
        'Enable the input panel
        InputPanel1.Enabled = True
        'Scroll the textbox into sight
        mdlGlobals.yPos = SurgeryAddress1TextBox.Location.Y
        AutoScrollForm()
        Return
    End Sub
    Private Sub SurgeryAddress2TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SurgeryAddress2TextBox.GotFocus
        'Enable the input panel
        InputPanel1.Enabled = True
        'Scroll the textbox into sight
        mdlGlobals.yPos = SurgeryAddress2TextBox.Location.Y
        AutoScrollForm()
        Return
    End Sub
    Private Sub SurgeryAltPhoneTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SurgeryAltPhoneTextBox.GotFocus
        'Enable the input panel
        InputPanel1.Enabled = True
        'Scroll the textbox into sight
        mdlGlobals.yPos = SurgeryAltPhoneTextBox.Location.Y
        AutoScrollForm()
        Return
    End Sub
    Private Sub SurgeryCountyTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SurgeryCountyTextBox.GotFocus
        'Enable the input panel
        InputPanel1.Enabled = True
        'Scroll the textbox into sight
        mdlGlobals.yPos = SurgeryCountyTextBox.Location.Y
        AutoScrollForm()
        Return
    End Sub
    Private Sub SurgeryPhoneTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SurgeryPhoneTextBox.GotFocus
        'Enable the input panel
        InputPanel1.Enabled = True
        'Scroll the textbox into sight
        mdlGlobals.yPos = SurgeryPhoneTextBox.Location.Y
        AutoScrollForm()
        Return
    End Sub
    Private Sub SurgeryNameTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SurgeryNameTextBox.GotFocus
        'Enable the input panel
        InputPanel1.Enabled = True
        'Scroll the textbox into sight
        mdlGlobals.yPos = SurgeryNameTextBox.Location.Y
        AutoScrollForm()
        Return
    End Sub
    Private Sub SurgeryPostCodeTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SurgeryPostCodeTextBox.GotFocus
        'Enable the input panel
        InputPanel1.Enabled = True
        'Scroll the textbox into sight
        mdlGlobals.yPos = SurgeryPostCodeTextBox.Location.Y
        AutoScrollForm()
        Return
    End Sub
    Private Sub SurgeryTownTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles SurgeryTownTextBox.GotFocus
        'Enable the input panel
        InputPanel1.Enabled = True
        'Scroll the textbox into sight
        mdlGlobals.yPos = SurgeryTownTextBox.Location.Y
        AutoScrollForm()
        Return
    End Sub

    ''' <summary>
    ''' Only the first call creates the form and binds it to the given binding source. Later calls
    ''' reuse that form and copy only the Position from their argument, so they should pass the same
    ''' list. Focusing the name box triggers its GotFocus handler, which opens the keyboard and
    ''' scrolls.
    ''' </summary>
    Public Shared Shadows Function Instance(ByVal bindingSource As BindingSource) As frmEditSurgery
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If (defaultInstance Is Nothing) Then
            defaultInstance = New frmEditSurgery()
            ' Bind the edit form to the caller's binding source
            defaultInstance.TblSurgeryBindingSource.DataSource = bindingSource
        End If
        ' Set focus to the form
        defaultInstance.SurgeryNameTextBox.Focus()
        ' Set focus back to top of scroll bar
        defaultInstance.AutoScrollPosition = New Point(0, 0)
        ' Set surgery number on edit view form to current number in tblSurgery edit view form
        defaultInstance.TblSurgeryBindingSource.Position = bindingSource.Position
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Return defaultInstance
    End Function

End Class
