' Keeps one shared medication edit form, bound once to the caller's binding source. Each request
' focuses the title box, scrolls the form to the top and moves to the caller's current row.
' Closing commits the current edit, and toggling the input panel resizes Panel1 to fit above it.
Imports System.ComponentModel

Public Class frmEditMedication
    Private Shared defaultInstance As frmEditMedication

    Public Shared Function Instance(ByVal bindingSource As BindingSource) As frmEditMedication
        Cursor.Current = Cursors.WaitCursor
        If defaultInstance Is Nothing Then
            defaultInstance = New frmEditMedication
            ' Only the first caller's source becomes the data source; later sources supply just
            ' their Position.
            defaultInstance.TblMedicationBindingSource.DataSource = bindingSource
        End If
        defaultInstance.MedicationTitleTextBox.Focus()
        defaultInstance.AutoScrollPosition = New System.Drawing.Point(0, 0)
        defaultInstance.TblMedicationBindingSource.Position = bindingSource.Position
        Cursor.Current = Cursors.Default
        Return defaultInstance
    End Function
    Private Sub frmEditMedication_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Me.TblMedicationBindingSource.EndEdit()
    End Sub

    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged
        PanelHeight = InputPanel1.Bounds.Height

        ' With the panel shown, Panel1 loses the panel's height: a usable screen of 268 and a
        ' panel of 80 leave 188. When the panel is hidden, Panel1 gets the full usable height
        ' back.
        If InputPanel1.Enabled = True Then
            Panel1.Height = UseableScreen - PanelHeight
        Else
            Panel1.Height = UseableScreen
        End If
    End Sub

    Private Sub mnuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

End Class
