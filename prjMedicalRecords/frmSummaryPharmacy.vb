Public Class frmSummaryPharmacy


    Sub New()


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Runs after InitializeComponent, which creates the bindings. Only direct child controls
        ' are scanned, so labels inside a container would not get the handler.
        AttachVisibilityBindings(Me.Controls)
    End Sub

    'Goes through the controls and assigns visibility to them based on data
    Public Sub AttachVisibilityBindings(ByVal controls As System.Windows.Forms.Control.ControlCollection)
        For Index = 0 To controls.Count - 1
            ' Add Binding to Visible property if the control is bound.
            If Not controls(Index).DataBindings("Visible") Is Nothing Then
                AddHandler controls(Index).DataBindings("Visible").Format, _
                   AddressOf Visibility_Format
                ' The Visible property is never pushed back to the data source
                controls(Index).DataBindings("Visible").DataSourceUpdateMode = _
                   System.Windows.Forms.DataSourceUpdateMode.Never
            End If
        Next Index
    End Sub

    ' Visibility inversion, handles control visibility on change of value
    Public Sub Visibility_Format(ByVal sender As Object, ByVal e As System.Windows.Forms.ConvertEventArgs)
        ' If the value is DBNull, then don't display the control 
        If e.Value Is System.DBNull.Value Then
            ' Only DBNull hides the control; an empty string still leaves it visible.
            e.Value = False
        Else
            e.Value = True
        End If
    End Sub

    Shared defaultInstance As frmSummaryPharmacy

    Public Shared Function Instance(ByVal bindingSource As BindingSource) As frmSummaryPharmacy
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Check whether we have an instance already and if not create a
        ' new instance and set its data source to the binding source
        ' passed in.

        If (defaultInstance Is Nothing) = True Then
            defaultInstance = New frmSummaryPharmacy
            ' The data source is set only when the form is first created. Later calls reuse it,
            ' and only the position below comes from the new argument.
            defaultInstance.TblPharmacyBindingSource.DataSource = bindingSource
        End If

        ' Reset the scroll position
        defaultInstance.AutoScrollPosition = New System.Drawing.Point(0, 0)

        ' Selects the row to show, assuming both sources index the same list.
        defaultInstance.TblPharmacyBindingSource.Position = bindingSource.Position
        Cursor.Current = System.Windows.Forms.Cursors.Default

        Return defaultInstance

    End Function

    Private Sub mnuEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEdit.Click
        Dim editForm As frmEditPharmacy

        ' Get the edit form
        editForm = frmEditPharmacy.Instance(TblPharmacyBindingSource)
        editForm.ShowDialog()

        ' When they are done the form is disposed so just close this one as well.
        Me.Close()
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub
End Class
