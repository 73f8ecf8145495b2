' Keeps one shared doctor edit form, bound once to the caller's binding source and moved to the
' caller's current row on each request. Closing commits the pending edit. When the on-screen input
' panel opens or closes, Panel1 is resized from the shared UseableScreen and PanelHeight values,
' and focusing the name box scrolls Panel1 toward that box.
Imports System.ComponentModel

Public Class frmEditDoctor
    Private Shared defaultInstance As frmEditDoctor

    Public Shared Function Instance(ByVal bindingSource As BindingSource) As frmEditDoctor
        Cursor.Current = Cursors.WaitCursor
        ' The form is created and bound only on the first call; later calls keep that first data
        ' source and copy only the Position of the source passed in.
        If defaultInstance Is Nothing Then
            defaultInstance = New frmEditDoctor
            defaultInstance.TblDoctorBindingSource.DataSource = bindingSource
        End If
        defaultInstance.DoctorNameTextBox.Focus()
        defaultInstance.AutoScrollPosition = New System.Drawing.Point(0, 0)
        defaultInstance.TblDoctorBindingSource.Position = bindingSource.Position
        Cursor.Current = Cursors.Default
        Return defaultInstance
    End Function

    Private Sub frmEditDoctor_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' EndEdit writes the typed values into the current row before the form closes.
        Me.TblDoctorBindingSource.EndEdit()
    End Sub

    Private Sub frmEditDoctor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub mnuClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub

    Private Sub sipChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputPanel1.EnabledChanged
        PanelHeight = InputPanel1.Bounds.Height

        If InputPanel1.Enabled = True Then
            Panel1.Height = UseableScreen - PanelHeight
        Else
            Panel1.Height = UseableScreen
        End If
    End Sub

    Private Sub DoctorNameTextBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoctorNameTextBox.GotFocus
        Me.InputPanel1.Enabled = True
        ' yPos is shared, so AutoScrollForm scrolls to whichever box last set it.
        yPos = Me.DoctorNameTextBox.Location.Y
        AutoScrollForm()

    End Sub
    Public Sub AutoScrollForm()
        ' AutoScrollPosition.Y reads as zero or negative, so a box at y 120 with the panel already
        ' scrolled 40 down asks for 120 - (-40) = 160.
        Me.Panel1.AutoScrollPosition = New System.Drawing.Point(0, yPos - Panel1.AutoScrollPosition.Y)
    End Sub
End Class
