<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.sf1 = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.imgplay = New System.Windows.Forms.PictureBox()
        Me.imgstop = New System.Windows.Forms.PictureBox()
        Me.imgweb = New System.Windows.Forms.PictureBox()
        Me.imgabout = New System.Windows.Forms.PictureBox()
        Me.lblinfo = New System.Windows.Forms.Label()
        Me.wb1 = New System.Windows.Forms.WebBrowser()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.imghelp = New System.Windows.Forms.PictureBox()
        Me.imglive = New System.Windows.Forms.PictureBox()
        Me.imgcisum = New System.Windows.Forms.PictureBox()
        CType(Me.sf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgstop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgweb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgabout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imghelp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imglive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgcisum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'sf1
        '
        Me.sf1.Enabled = True
        Me.sf1.Location = New System.Drawing.Point(0, 44)
        Me.sf1.Name = "sf1"
        Me.sf1.OcxState = CType(resources.GetObject("sf1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.sf1.Size = New System.Drawing.Size(1055, 630)
        Me.sf1.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.bar1greengray
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Image = My.Resources.Resources.hapenlogoop
        Me.PictureBox1.Location = New System.Drawing.Point(-4, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(168, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'imgplay
        '
        Me.imgplay.BackColor = System.Drawing.Color.Transparent
        Me.imgplay.BackgroundImage = CType(resources.GetObject("imgplay.BackgroundImage"), System.Drawing.Image)
        Me.imgplay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgplay.Image = My.Resources.Resources.play1
        Me.imgplay.Location = New System.Drawing.Point(170, 2)
        Me.imgplay.Name = "imgplay"
        Me.imgplay.Size = New System.Drawing.Size(77, 39)
        Me.imgplay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgplay.TabIndex = 3
        Me.imgplay.TabStop = False
        '
        'imgstop
        '
        Me.imgstop.BackColor = System.Drawing.Color.Transparent
        Me.imgstop.BackgroundImage = CType(resources.GetObject("imgstop.BackgroundImage"), System.Drawing.Image)
        Me.imgstop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgstop.Image = My.Resources.Resources.stop1
        Me.imgstop.Location = New System.Drawing.Point(253, 2)
        Me.imgstop.Name = "imgstop"
        Me.imgstop.Size = New System.Drawing.Size(77, 39)
        Me.imgstop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgstop.TabIndex = 4
        Me.imgstop.TabStop = False
        '
        'imgweb
        '
        Me.imgweb.BackColor = System.Drawing.Color.Transparent
        Me.imgweb.BackgroundImage = CType(resources.GetObject("imgweb.BackgroundImage"), System.Drawing.Image)
        Me.imgweb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgweb.Image = My.Resources.Resources.web1
        Me.imgweb.Location = New System.Drawing.Point(336, 2)
        Me.imgweb.Name = "imgweb"
        Me.imgweb.Size = New System.Drawing.Size(78, 39)
        Me.imgweb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgweb.TabIndex = 5
        Me.imgweb.TabStop = False
        '
        'imgabout
        '
        Me.imgabout.BackColor = System.Drawing.Color.Transparent
        Me.imgabout.BackgroundImage = CType(resources.GetObject("imgabout.BackgroundImage"), System.Drawing.Image)
        Me.imgabout.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgabout.Image = My.Resources.Resources.hapenabout
        Me.imgabout.Location = New System.Drawing.Point(431, 2)
        Me.imgabout.Name = "imgabout"
        Me.imgabout.Size = New System.Drawing.Size(78, 39)
        Me.imgabout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgabout.TabIndex = 6
        Me.imgabout.TabStop = False
        '
        'lblinfo
        '
        Me.lblinfo.AutoSize = True
        Me.lblinfo.BackColor = System.Drawing.Color.Transparent
        Me.lblinfo.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lblinfo.ForeColor = System.Drawing.Color.Navy
        Me.lblinfo.Location = New System.Drawing.Point(736, 10)
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Size = New System.Drawing.Size(91, 23)
        Me.lblinfo.TabIndex = 7
        Me.lblinfo.Text = "Welcome"
        '
        'wb1
        '
        Me.wb1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.wb1.Location = New System.Drawing.Point(0, 43)
        Me.wb1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wb1.Name = "wb1"
        Me.wb1.ScriptErrorsSuppressed = True
        Me.wb1.ScrollBarsEnabled = False
        Me.wb1.Size = New System.Drawing.Size(1055, 631)
        Me.wb1.TabIndex = 8
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.bar1greengray
        Me.PictureBox2.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(1055, 44)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.bar1greengray
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Image = My.Resources.Resources.infoimg
        Me.PictureBox3.Location = New System.Drawing.Point(696, 3)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(34, 34)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'imghelp
        '
        Me.imghelp.BackColor = System.Drawing.Color.Transparent
        Me.imghelp.BackgroundImage = CType(resources.GetObject("imghelp.BackgroundImage"), System.Drawing.Image)
        Me.imghelp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imghelp.Image = My.Resources.Resources.hapenhelp
        Me.imghelp.Location = New System.Drawing.Point(515, 2)
        Me.imghelp.Name = "imghelp"
        Me.imghelp.Size = New System.Drawing.Size(78, 39)
        Me.imghelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imghelp.TabIndex = 11
        Me.imghelp.TabStop = False
        '
        'imglive
        '
        Me.imglive.BackColor = System.Drawing.Color.Transparent
        Me.imglive.BackgroundImage = CType(resources.GetObject("imglive.BackgroundImage"), System.Drawing.Image)
        Me.imglive.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imglive.Image = My.Resources.Resources.hapenlive
        Me.imglive.Location = New System.Drawing.Point(599, 2)
        Me.imglive.Name = "imglive"
        Me.imglive.Size = New System.Drawing.Size(78, 39)
        Me.imglive.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imglive.TabIndex = 12
        Me.imglive.TabStop = False
        '
        'imgcisum
        '
        Me.imgcisum.BackColor = System.Drawing.Color.Transparent
        Me.imgcisum.BackgroundImage = My.Resources.Resources.bar1greengray
        Me.imgcisum.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.imgcisum.Image = My.Resources.Resources.cisum1h82
        Me.imgcisum.Location = New System.Drawing.Point(937, 1)
        Me.imgcisum.Name = "imgcisum"
        Me.imgcisum.Size = New System.Drawing.Size(106, 42)
        Me.imgcisum.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgcisum.TabIndex = 13
        Me.imgcisum.TabStop = False
        Me.imgcisum.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.bar1greengray
        Me.ClientSize = New System.Drawing.Size(1055, 674)
        Me.Controls.Add(Me.imgcisum)
        Me.Controls.Add(Me.imglive)
        Me.Controls.Add(Me.imghelp)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.wb1)
        Me.Controls.Add(Me.lblinfo)
        Me.Controls.Add(Me.imgabout)
        Me.Controls.Add(Me.imgweb)
        Me.Controls.Add(Me.imgstop)
        Me.Controls.Add(Me.imgplay)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.sf1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "hapen"
        CType(Me.sf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgstop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgweb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgabout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imghelp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imglive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imgcisum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sf1 As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents imgplay As System.Windows.Forms.PictureBox
    Friend WithEvents imgstop As System.Windows.Forms.PictureBox
    Friend WithEvents imgweb As System.Windows.Forms.PictureBox
    Friend WithEvents imgabout As System.Windows.Forms.PictureBox
    Friend WithEvents lblinfo As System.Windows.Forms.Label
    Friend WithEvents wb1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents imghelp As System.Windows.Forms.PictureBox
    Friend WithEvents imglive As System.Windows.Forms.PictureBox
    Friend WithEvents imgcisum As System.Windows.Forms.PictureBox

End Class
