Public Class frmSummaryDoctor

#Region " Variables & Methods "

    Public Sub New()
        MyBase.New()
        InitializeComponent()

        ' In the designer, attach the visibility binding objects to a function
        ' which will set the Visible property to true whenever the data in the bound
        ' object isn't null (DbNull.Value).  This is required to display any controls
        ' hooked up to binding objects coming from outer joins.
        Me.AttachVisibilityBindings(Me.Controls)
    End Sub

    ''' <summary>
    ''' Only controls directly in the given collection are checked; controls nested inside
    ''' containers keep a plain Visible binding.
    ''' </summary>
    Sub AttachVisibilityBindings( _
        ByVal controls As Control.ControlCollection)
        Dim ctrl As Integer

        For ctrl = 0 To controls.Count - 1
            If Not controls(ctrl).DataBindings("Visible") Is Nothing Then
                AddHandler controls(ctrl).DataBindings( _
                    "Visible").Format, _
                    AddressOf Me.Visibility_Format
                ' Never stops the computed True or False from being written back into the bound
                ' column.
                controls(ctrl).DataBindings( _
                    "Visible").DataSourceUpdateMode = _
                        System.Windows.Forms.DataSourceUpdateMode.Never
            End If
        Next ctrl
    End Sub 'AttachVisibilityBindings

    Sub Visibility_Format(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.ConvertEventArgs)
        ' Any value other than DBNull, including an empty string, shows the control.
        If e.Value Is DBNull.Value Then
            e.Value = False
        Else
            e.Value = True
        End If
    End Sub 'Visibility_Format

    ' Declare a var to save the current instance of the form
    Private Shared defaultInstance As frmSummaryDoctor

    ' This method is used to get the current instance of the form
    Public Shared Function Instance(ByVal bindingSource As BindingSource) As frmSummaryDoctor
        'Set the cursor to a ho er glass
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

        ' The data source is taken only on the first call; later calls reuse it and copy just the
        ' new position.
        If defaultInstance Is Nothing Then
            defaultInstance = New frmSummaryDoctor()
            defaultInstance.TblDoctorBindingSource.DataSource = _
                bindingSource
        End If

        ' Reset to scroll position
        defaultInstance.AutoScrollPosition = New Point(0, 0)
        ' Query the data
        defaultInstance.TblDoctorBindingSource.Position = _
             bindingSource.Position
        'Retrieve data successfully so set the cursor back to default
        System.Windows.Forms.Cursor.Current = Cursors.Default

        Return defaultInstance
    End Function

#End Region

#Region " Event Procedures "

    Private Sub mnuClose_Click(ByVal sender As System.Object, _
      ByVal e As System.EventArgs) Handles mnuClose.Click

        'Close the form
        Me.Close()

    End Sub

    ''' <summary>
    ''' The summary closes only after the modal edit dialog returns, whatever its result.
    ''' </summary>
    Private Sub mnuEdit_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles mnuEdit.Click
        Dim objEditDoctor As frmEditDoctor

        'Get the Edit Doctor Dialog
        objEditDoctor = frmEditDoctor.Instance(TblDoctorBindingSource)

        'Show the edit dialog
        objEditDoctor.ShowDialog()

        'Close the Summary Doctor Dialog
        Me.Close()

    End Sub

#End Region

End Class
