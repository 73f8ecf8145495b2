' Shows one surgery record read-only through a single shared form instance. Instance builds the
' form on first use, and each call resets scrolling and copies the caller's record position. The
' constructor makes data-bound Visible properties show a control only when its field is not
' DBNull. Edit opens the edit dialog on the same binding source, then closes this form.
Imports Microsoft.WindowsCE.Forms
Public Class frmSummarySurgery

    Private Shared defaultInstance As frmSummarySurgery
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AttachVisibilityBindings(Controls)
    End Sub
    ''' <summary>
    ''' Only the given collection is walked, not nested child controls; DataSourceUpdateMode.Never
    ''' keeps the computed Boolean out of the data field.
    ''' </summary>
    Public Sub AttachVisibilityBindings(ByVal controls As Control.ControlCollection)
        Dim i As Integer
        While i < controls.Count
            If Not controls.Item(i).DataBindings("Visible") Is Nothing Then
                AddHandler controls.Item(i).DataBindings("Visible").Format, AddressOf Visibility_Format

                controls.Item(i).DataBindings("Visible").DataSourceUpdateMode = _
                    DataSourceUpdateMode.Never
            End If
            i = i + 1
        End While
    End Sub
    ''' <summary>
    ''' Any value but DBNull, even zero or an empty string, gives True.
    ''' </summary>
    Public Sub Visibility_Format( _
    ByVal sender As Object, _
    ByVal e As System.Windows.Forms.ConvertEventArgs)
        If e.Value Is DBNull.Value Then
            e.Value = False
        Else
            e.Value = True
        End If
    End Sub



#Region " Public Methods "
    Public Shared Function Instance(ByVal bindingSource As BindingSource) As frmSummarySurgery
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        If defaultInstance Is Nothing Then
            defaultInstance = New frmSummarySurgery()
            ' DataSource is set only at creation, so later calls passing a different BindingSource
            ' still show the first one's data.
            defaultInstance.TblSurgeryBindingSource.DataSource = bindingSource
        End If
        defaultInstance.AutoScrollPosition = New Point(0, 0)
        defaultInstance.TblSurgeryBindingSource.Position = bindingSource.Position
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Return defaultInstance
    End Function
#End Region

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Close()
    End Sub

    Private Sub mnuEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEdit.Click
        Dim frm As frmEditSurgery = frmEditSurgery.Instance(TblSurgeryBindingSource)
        Call frm.ShowDialog()
        ' Runs after the dialog returns, whatever its result.
        Me.Close()
    End Sub

End Class
