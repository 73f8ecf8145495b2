<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSplash))
        Me.pbxSplash = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'pbxSplash
        '
        Me.pbxSplash.Image = CType(resources.GetObject("pbxSplash.Image"), System.Drawing.Image)
        Me.pbxSplash.Location = New System.Drawing.Point(3, 3)
        Me.pbxSplash.Name = "pbxSplash"
        Me.pbxSplash.Size = New System.Drawing.Size(49, 59)
        Me.pbxSplash.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'frmSplash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 294)
        Me.Controls.Add(Me.pbxSplash)
        Me.Name = "frmSplash"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pbxSplash As System.Windows.Forms.PictureBox
End Class
