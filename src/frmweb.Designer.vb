<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmweb
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstweb = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'lstweb
        '
        Me.lstweb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstweb.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lstweb.FormattingEnabled = True
        Me.lstweb.ItemHeight = 20
        Me.lstweb.Items.AddRange(New Object() {"IxraLix® Online", "IxraLix® live", "kStore®", "IxraLix® Radio", "Feel the tempo..", "hapen® live official website"})
        Me.lstweb.Location = New System.Drawing.Point(0, 0)
        Me.lstweb.Name = "lstweb"
        Me.lstweb.Size = New System.Drawing.Size(300, 144)
        Me.lstweb.TabIndex = 0
        '
        'frmweb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 144)
        Me.Controls.Add(Me.lstweb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmweb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Web"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstweb As System.Windows.Forms.ListBox
End Class
