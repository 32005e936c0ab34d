<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmgames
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmgames))
        Me.tabc = New System.Windows.Forms.TabControl()
        Me.classics = New System.Windows.Forms.TabPage()
        Me.lstclassics = New System.Windows.Forms.ListBox()
        Me.Action = New System.Windows.Forms.TabPage()
        Me.lstaction = New System.Windows.Forms.ListBox()
        Me.Sports = New System.Windows.Forms.TabPage()
        Me.lstsports = New System.Windows.Forms.ListBox()
        Me.Table = New System.Windows.Forms.TabPage()
        Me.lsttable = New System.Windows.Forms.ListBox()
        Me.Simulation = New System.Windows.Forms.TabPage()
        Me.lstsimulation = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tabc.SuspendLayout()
        Me.classics.SuspendLayout()
        Me.Action.SuspendLayout()
        Me.Sports.SuspendLayout()
        Me.Table.SuspendLayout()
        Me.Simulation.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabc
        '
        Me.tabc.Controls.Add(Me.classics)
        Me.tabc.Controls.Add(Me.Action)
        Me.tabc.Controls.Add(Me.Sports)
        Me.tabc.Controls.Add(Me.Table)
        Me.tabc.Controls.Add(Me.Simulation)
        Me.tabc.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabc.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.tabc.Location = New System.Drawing.Point(0, 29)
        Me.tabc.Name = "tabc"
        Me.tabc.SelectedIndex = 0
        Me.tabc.Size = New System.Drawing.Size(477, 428)
        Me.tabc.TabIndex = 0
        '
        'classics
        '
        Me.classics.Controls.Add(Me.lstclassics)
        Me.classics.Location = New System.Drawing.Point(4, 25)
        Me.classics.Name = "classics"
        Me.classics.Padding = New System.Windows.Forms.Padding(3)
        Me.classics.Size = New System.Drawing.Size(469, 399)
        Me.classics.TabIndex = 0
        Me.classics.Text = "Classics"
        Me.classics.UseVisualStyleBackColor = True
        '
        'lstclassics
        '
        Me.lstclassics.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstclassics.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lstclassics.FormattingEnabled = True
        Me.lstclassics.ItemHeight = 20
        Me.lstclassics.Items.AddRange(New Object() {"Super Mario Brothers", "Street Fighter 2", "Adventure in Pond", "Streemerz", "SpaceGate", "Tower of Heaven", "Pacman"})
        Me.lstclassics.Location = New System.Drawing.Point(3, 3)
        Me.lstclassics.Name = "lstclassics"
        Me.lstclassics.ScrollAlwaysVisible = True
        Me.lstclassics.Size = New System.Drawing.Size(463, 384)
        Me.lstclassics.TabIndex = 0
        '
        'Action
        '
        Me.Action.Controls.Add(Me.lstaction)
        Me.Action.Location = New System.Drawing.Point(4, 25)
        Me.Action.Name = "Action"
        Me.Action.Padding = New System.Windows.Forms.Padding(3)
        Me.Action.Size = New System.Drawing.Size(469, 399)
        Me.Action.TabIndex = 1
        Me.Action.Text = "Action"
        Me.Action.UseVisualStyleBackColor = True
        '
        'lstaction
        '
        Me.lstaction.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstaction.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lstaction.FormattingEnabled = True
        Me.lstaction.ItemHeight = 20
        Me.lstaction.Items.AddRange(New Object() {"King of Fighters Death Match", "Claytus Hood TD", "Building Blaster", "Battle Machy", "Toy Story 3 - Marbleous missions", "Spongebob  - The Krab O Matic", "Tom & Jerry - Rig a bridge", "The Incredibles - Save the day!", "Metal Slug 3 - Brutal", "Ben 10 Alien Force - Alien Maker", "Ben 10 - Samurai warrior", "Ed, Edd & Eddy - Toy twister", "Foster's Home for Imaginary friends - Team Work", "Fantastic 4 - Rush Crush", "Star Wars The Clone Wars - Fierce Twilight", "The Powerpuff Girls - Rescue from Townsville Zoo", "Samurai Jack  - Code of the Samurai", "Scooby-doo - Creepy Castle", "Mixed Cartoon Network Shows - Cabin Fever Field Day", "Crush the Castle 2", "Doodle Devil", "Spider Monkey", "Superman Returns: Save Metropolis", "Star Wars - Republic Ace", "Ben 10 Ultimate Alien - Ultimatrix unleashed"})
        Me.lstaction.Location = New System.Drawing.Point(3, 3)
        Me.lstaction.Name = "lstaction"
        Me.lstaction.ScrollAlwaysVisible = True
        Me.lstaction.Size = New System.Drawing.Size(463, 384)
        Me.lstaction.TabIndex = 1
        '
        'Sports
        '
        Me.Sports.Controls.Add(Me.lstsports)
        Me.Sports.Location = New System.Drawing.Point(4, 25)
        Me.Sports.Name = "Sports"
        Me.Sports.Size = New System.Drawing.Size(469, 399)
        Me.Sports.TabIndex = 2
        Me.Sports.Text = "Sports"
        Me.Sports.UseVisualStyleBackColor = True
        '
        'lstsports
        '
        Me.lstsports.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstsports.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lstsports.FormattingEnabled = True
        Me.lstsports.ItemHeight = 20
        Me.lstsports.Items.AddRange(New Object() {"Tooncup", "Mixed Cartoon Network Shows - Super Snowmobile Rally", "Mixed Cartoon Network Shows - Cartoon Soundboard", "Bowler", "SpeedPlay World Soccer", "DX Hockey"})
        Me.lstsports.Location = New System.Drawing.Point(0, 0)
        Me.lstsports.Name = "lstsports"
        Me.lstsports.ScrollAlwaysVisible = True
        Me.lstsports.Size = New System.Drawing.Size(469, 384)
        Me.lstsports.TabIndex = 1
        '
        'Table
        '
        Me.Table.Controls.Add(Me.lsttable)
        Me.Table.Location = New System.Drawing.Point(4, 25)
        Me.Table.Name = "Table"
        Me.Table.Size = New System.Drawing.Size(469, 399)
        Me.Table.TabIndex = 3
        Me.Table.Text = "Table"
        Me.Table.UseVisualStyleBackColor = True
        '
        'lsttable
        '
        Me.lsttable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lsttable.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lsttable.FormattingEnabled = True
        Me.lsttable.ItemHeight = 20
        Me.lsttable.Items.AddRange(New Object() {"Governor Of Poker 2", "Checkers", "Letterblox", "Dragon Mahjong", "Booya", "SFG Pool"})
        Me.lsttable.Location = New System.Drawing.Point(0, 0)
        Me.lsttable.Name = "lsttable"
        Me.lsttable.ScrollAlwaysVisible = True
        Me.lsttable.Size = New System.Drawing.Size(469, 384)
        Me.lsttable.TabIndex = 1
        '
        'Simulation
        '
        Me.Simulation.Controls.Add(Me.lstsimulation)
        Me.Simulation.Location = New System.Drawing.Point(4, 25)
        Me.Simulation.Name = "Simulation"
        Me.Simulation.Size = New System.Drawing.Size(469, 399)
        Me.Simulation.TabIndex = 4
        Me.Simulation.Text = "Simulation"
        Me.Simulation.UseVisualStyleBackColor = True
        '
        'lstsimulation
        '
        Me.lstsimulation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lstsimulation.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.lstsimulation.FormattingEnabled = True
        Me.lstsimulation.ItemHeight = 20
        Me.lstsimulation.Items.AddRange(New Object() {"Good Game Farmer", "Penguin Dinner", "Penguin Dinner 2", "Hot Dog Bush"})
        Me.lstsimulation.Location = New System.Drawing.Point(0, 0)
        Me.lstsimulation.Name = "lstsimulation"
        Me.lstsimulation.ScrollAlwaysVisible = True
        Me.lstsimulation.Size = New System.Drawing.Size(469, 384)
        Me.lstsimulation.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = Global.hapen.My.Resources.Resources.bar1greengray
        Me.PictureBox1.Image = Global.hapen.My.Resources.Resources.hapenlogoop
        Me.PictureBox1.Location = New System.Drawing.Point(309, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(168, 44)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'frmgames
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.BackgroundImage = Global.hapen.My.Resources.Resources.bar1greengray
        Me.ClientSize = New System.Drawing.Size(477, 457)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tabc)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmgames"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Games"
        Me.tabc.ResumeLayout(False)
        Me.classics.ResumeLayout(False)
        Me.Action.ResumeLayout(False)
        Me.Sports.ResumeLayout(False)
        Me.Table.ResumeLayout(False)
        Me.Simulation.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabc As System.Windows.Forms.TabControl
    Friend WithEvents classics As System.Windows.Forms.TabPage
    Friend WithEvents Action As System.Windows.Forms.TabPage
    Friend WithEvents Sports As System.Windows.Forms.TabPage
    Friend WithEvents lstclassics As System.Windows.Forms.ListBox
    Friend WithEvents Table As System.Windows.Forms.TabPage
    Friend WithEvents lstaction As System.Windows.Forms.ListBox
    Friend WithEvents lstsports As System.Windows.Forms.ListBox
    Friend WithEvents lsttable As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Simulation As System.Windows.Forms.TabPage
    Friend WithEvents lstsimulation As System.Windows.Forms.ListBox
End Class
