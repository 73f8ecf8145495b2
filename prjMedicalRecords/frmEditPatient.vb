''' <summary>
''' Edits one patient record on a single shared form that is reused rather than rebuilt on each
''' open. Instance creates the form on first use, binds its binding source to the caller's, and on
''' every call moves to the caller's current record. Each editable control's GotFocus handler turns
''' on the input panel, stores the control's top in yPos and calls AutoScrollForm to scroll it into
''' view. sipChange fits Panel1 into the space the input panel leaves, using the shared
''' UseableScreen and PanelHeight values. Closing commits any pending edit.
''' </summary>
Public Class frmEditPatient

    ''' <summary>
    ''' Created on the first Instance call and kept for later calls; nothing here sets it back to
    ''' Nothing.
    ''' </summary>
    Private Shared defaultInstance As frmEditPatient

    Public Shared Function Instance(ByVal bindingSource As BindingSource) As frmEditPatient
        Cursor.Current = Cursors.WaitCursor
        If defaultInstance Is Nothing Then
            defaultInstance = New frmEditPatient
            ' This runs only when the form is first created, so a later call with another binding
            ' source stays bound to the first one and takes only its position.
            defaultInstance.TblPatientBindingSource.DataSource = bindingSource
        End If
        ' The first name takes the focus when the form shows; Focus would not take on the hidden form.
        defaultInstance.ActiveControl = defaultInstance.PatientFirstNameTextBox
        ' Resets the form's and the panel's scroll so each open starts at the top.
        defaultInstance.AutoScrollPosition = New Point(0, 0)
        defaultInstance.Panel1.AutoScrollPosition = New Point(0, 0)
        ' Shows the record the caller has selected; a caller position of 3 shows the fourth row.
        defaultInstance.TblPatientBindingSource.Position = bindingSource.Position
        Cursor.Current = Cursors.Default
        Return defaultInstance
    End Function

    Private Sub frmEditPatient_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Commits the field still being edited to the underlying row so it is not lost when the
        ' form closes.
        Me.TblPatientBindingSource.EndEdit()
    End Sub

#Region "Menu Event Handlers"

    Private Sub mnuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

#End Region

#Region "Input Panel and Scrolling subs"
    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) _
      Handles InputPanel1.EnabledChanged
        ' The height is read on each change so it matches the input panel as it is now.
        PanelHeight = InputPanel1.Bounds.Height
        If InputPanel1.Enabled = True Then
            ' For example, a UseableScreen of 268 and a PanelHeight of 80 give a Panel1 height of
            ' 188.
            Me.Panel1.Height = UseableScreen - PanelHeight
        Else
            Me.Panel1.Height = UseableScreen
        End If
    End Sub


    Public Sub AutoScrollForm()
        ' The getter returns a negative offset once scrolled and the setter takes a positive one;
        ' with the panel scrolled 50 and yPos 120, the new position is 120 - (-50) = 170.
        Me.Panel1.AutoScrollPosition = New Point(0, yPos - Me.Panel1.AutoScrollPosition.Y)
    End Sub

#End Region

#Region "Text Box Events"

    Private Sub dtpPatientDoB_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpPatientDoB.GotFocus
        ' Turning the input panel on raises EnabledChanged when it was off, so Panel1 is resized
        ' before the scroll.
        InputPanel1.Enabled = True
        yPos = dtpPatientDoB.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub PatientAddress1TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientAddress1TextBox.GotFocus
        InputPanel1.Enabled = True
        yPos = PatientAddress1TextBox.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub PatientAddress2TextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientAddress2TextBox.GotFocus
        InputPanel1.Enabled = True
        yPos = PatientAddress2TextBox.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub PatientCountyTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientCountyTextBox.GotFocus
        InputPanel1.Enabled = True
        yPos = PatientCountyTextBox.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub PatientFirstNameTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientFirstNameTextBox.GotFocus
        InputPanel1.Enabled = True
        yPos = PatientFirstNameTextBox.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub PatientMobileNoTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientMobileNoTextBox.GotFocus
        InputPanel1.Enabled = True
        yPos = PatientMobileNoTextBox.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub PatientPostCodeTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientPostCodeTextBox.GotFocus
        InputPanel1.Enabled = True
        yPos = PatientPostCodeTextBox.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub PatientSurnameTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientSurnameTextBox.GotFocus
        InputPanel1.Enabled = True
        yPos = PatientSurnameTextBox.Location.Y
        AutoScrollForm()
    End Sub

    Private Sub PatientTownTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PatientTownTextBox.GotFocus
        InputPanel1.Enabled = True
        ' Same steps as the other handlers: store the control's top, then scroll.
        yPos = PatientTownTextBox.Location.Y
        AutoScrollForm()
    End Sub

#End Region

End Class
