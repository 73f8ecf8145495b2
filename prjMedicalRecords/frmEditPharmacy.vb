''' <summary>
''' Provides one reusable dialog for editing the pharmacy row that the caller's BindingSource
''' currently points at. Instance builds the form on first use and binds it to the caller's source.
''' On every call it moves the form to the caller's current row, and closing commits that row with
''' EndEdit. Each text box's GotFocus turns on the input panel, which resizes Panel1 through
''' sipChange, then stores the box's top in yPos so that AutoScrollForm can scroll to it.
''' </summary>
Public Class frmEditPharmacy

  'This form implements a SingleTon Pattern which insures that only one instance of
  'the dialog can be created. This allows the calling code to create an instance of
  'dialog without first checking to see if one has already been instanciated.

  Private Shared defaultInstance As frmEditPharmacy

  Public Shared Function Instance(ByVal bindingSource As BindingSource) As frmEditPharmacy
    Cursor.Current = Cursors.WaitCursor
    If defaultInstance Is Nothing Then
      defaultInstance = New frmEditPharmacy
      ' Only the first caller's binding source is attached, so later calls reuse it and copy just
      ' the position.
      defaultInstance.TblPharmacyBindingSource.DataSource = bindingSource
    End If

    defaultInstance.PharmacyNameTextBox.Focus()
    defaultInstance.AutoScrollPosition = New Point(0, 0)
    ' Copying the position opens the dialog on the row the caller has selected, so a caller at
    ' position 3 shows the fourth pharmacy.
    defaultInstance.TblPharmacyBindingSource.Position = bindingSource.Position
    Cursor.Current = Cursors.Default
    Return defaultInstance
  End Function

  Private Sub frmEditPharmacy_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
    ' Commits the values still pending in the text boxes into the current row before the form
    ' closes, so the caller's list sees them.
    TblPharmacyBindingSource.EndEdit()
  End Sub

  Private Sub mnuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClose.Click
    Me.Close()
  End Sub

  Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged
    PanelHeight = InputPanel1.Bounds.Height
    If InputPanel1.Enabled = True Then
      ' With the input panel showing, Panel1 shrinks by its height so the lower fields are not
      ' covered; UseableScreen 268 and PanelHeight 80 give 188.
      Panel1.Height = UseableScreen - PanelHeight
    Else
      Panel1.Height = UseableScreen
    End If

  End Sub

  Public Sub AutoScrollForm()
    ' The AutoScrollPosition getter reports the offset as a negative number, so subtracting it
    ' adds the distance already scrolled: yPos 120 with Y at -40 sets 160.
    Panel1.AutoScrollPosition = New Point(0, mdlGlobals.yPos - Panel1.AutoScrollPosition.Y)
  End Sub

  Private Sub PharmacyAddress1TextBox_GotFocus(ByVal sender As Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles PharmacyAddress1TextBox.GotFocus
    ' If the input panel was off, enabling it raises EnabledChanged, so Panel1 is resized before
    ' the scroll, and each handler below repeats these three steps.
    Me.InputPanel1.Enabled = True
    yPos = PharmacyAddress1TextBox.Location.Y
    AutoScrollForm()
  End Sub

  Private Sub PharmacyAddress2TextBox_GotFocus(ByVal sender As Object, _
                                          ByVal e As System.EventArgs) _
                                          Handles PharmacyAddress2TextBox.GotFocus
    Me.InputPanel1.Enabled = True
    yPos = PharmacyAddress2TextBox.Location.Y
    AutoScrollForm()
  End Sub

  Private Sub PharmacyCountyTextBox_GotFocus(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles PharmacyCountyTextBox.GotFocus
    Me.InputPanel1.Enabled = True
    yPos = PharmacyCountyTextBox.Location.Y
    AutoScrollForm()
  End Sub

  Private Sub PharmacyNameTextBox_GotFocus(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles PharmacyNameTextBox.GotFocus
    Me.InputPanel1.Enabled = True
    yPos = PharmacyNameTextBox.Location.Y
    AutoScrollForm()
  End Sub

  Private Sub PharmacyNumberTextBox_GotFocus(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles PharmacyNumberTextBox.GotFocus
    Me.InputPanel1.Enabled = True
    yPos = PharmacyNumberTextBox.Location.Y
    AutoScrollForm()
  End Sub

  Private Sub PharmacyPostCodeTextBox_GotFocus(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles PharmacyPostCodeTextBox.GotFocus
    Me.InputPanel1.Enabled = True
    yPos = PharmacyPostCodeTextBox.Location.Y
    AutoScrollForm()
  End Sub

  Private Sub PharmacyTownTextBox_GotFocus(ByVal sender As Object, _
                                        ByVal e As System.EventArgs) _
                                        Handles PharmacyTownTextBox.GotFocus
    ' This repeats the address steps, with the town box's top as the scroll target.
    Me.InputPanel1.Enabled = True
    yPos = PharmacyTownTextBox.Location.Y
    AutoScrollForm()
  End Sub

End Class
