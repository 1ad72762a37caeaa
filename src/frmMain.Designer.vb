<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form écrase la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.ofdFichier = New System.Windows.Forms.OpenFileDialog()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbGlobal = New System.Windows.Forms.NumericUpDown()
        Me.cbProcesseur = New System.Windows.Forms.NumericUpDown()
        Me.cbRam = New System.Windows.Forms.NumericUpDown()
        Me.cbGrap = New System.Windows.Forms.NumericUpDown()
        Me.cbGame = New System.Windows.Forms.NumericUpDown()
        Me.cbDD = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.cbGlobal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbProcesseur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbRam, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbGrap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbGame, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbDD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ofdFichier
        '
        Me.ofdFichier.FileName = "OpenFileDialog1"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(12, 233)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(196, 40)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Apply this WEI Score"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Index Base Score:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Index Memory (RAM):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Index Hard Disk:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 177)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Index Gaming Graphics:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 154)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Index Graphics:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Index Processor:"
        '
        'cbGlobal
        '
        Me.cbGlobal.DecimalPlaces = 1
        Me.cbGlobal.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cbGlobal.Location = New System.Drawing.Point(168, 82)
        Me.cbGlobal.Maximum = New Decimal(New Integer() {79, 0, 0, 65536})
        Me.cbGlobal.Minimum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.cbGlobal.Name = "cbGlobal"
        Me.cbGlobal.Size = New System.Drawing.Size(40, 20)
        Me.cbGlobal.TabIndex = 8
        Me.cbGlobal.Value = New Decimal(New Integer() {79, 0, 0, 65536})
        '
        'cbProcesseur
        '
        Me.cbProcesseur.DecimalPlaces = 1
        Me.cbProcesseur.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cbProcesseur.Location = New System.Drawing.Point(168, 105)
        Me.cbProcesseur.Maximum = New Decimal(New Integer() {79, 0, 0, 65536})
        Me.cbProcesseur.Minimum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.cbProcesseur.Name = "cbProcesseur"
        Me.cbProcesseur.Size = New System.Drawing.Size(40, 20)
        Me.cbProcesseur.TabIndex = 9
        Me.cbProcesseur.Value = New Decimal(New Integer() {79, 0, 0, 65536})
        '
        'cbRam
        '
        Me.cbRam.DecimalPlaces = 1
        Me.cbRam.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cbRam.Location = New System.Drawing.Point(168, 129)
        Me.cbRam.Maximum = New Decimal(New Integer() {79, 0, 0, 65536})
        Me.cbRam.Minimum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.cbRam.Name = "cbRam"
        Me.cbRam.Size = New System.Drawing.Size(40, 20)
        Me.cbRam.TabIndex = 10
        Me.cbRam.Value = New Decimal(New Integer() {79, 0, 0, 65536})
        '
        'cbGrap
        '
        Me.cbGrap.DecimalPlaces = 1
        Me.cbGrap.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cbGrap.Location = New System.Drawing.Point(168, 152)
        Me.cbGrap.Maximum = New Decimal(New Integer() {79, 0, 0, 65536})
        Me.cbGrap.Minimum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.cbGrap.Name = "cbGrap"
        Me.cbGrap.Size = New System.Drawing.Size(40, 20)
        Me.cbGrap.TabIndex = 11
        Me.cbGrap.Value = New Decimal(New Integer() {79, 0, 0, 65536})
        '
        'cbGame
        '
        Me.cbGame.DecimalPlaces = 1
        Me.cbGame.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cbGame.Location = New System.Drawing.Point(168, 175)
        Me.cbGame.Maximum = New Decimal(New Integer() {79, 0, 0, 65536})
        Me.cbGame.Minimum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.cbGame.Name = "cbGame"
        Me.cbGame.Size = New System.Drawing.Size(40, 20)
        Me.cbGame.TabIndex = 12
        Me.cbGame.Value = New Decimal(New Integer() {79, 0, 0, 65536})
        '
        'cbDD
        '
        Me.cbDD.DecimalPlaces = 1
        Me.cbDD.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.cbDD.Location = New System.Drawing.Point(168, 198)
        Me.cbDD.Maximum = New Decimal(New Integer() {79, 0, 0, 65536})
        Me.cbDD.Minimum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.cbDD.Name = "cbDD"
        Me.cbDD.Size = New System.Drawing.Size(40, 20)
        Me.cbDD.TabIndex = 13
        Me.cbDD.Value = New Decimal(New Integer() {79, 0, 0, 65536})
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(218, 62)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel1.LinkColor = System.Drawing.SystemColors.MenuHighlight
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 306)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(64, 13)
        Me.LinkLabel1.TabIndex = 15
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "MeltaBex.net"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabel2.LinkColor = System.Drawing.SystemColors.MenuHighlight
        Me.LinkLabel2.Location = New System.Drawing.Point(12, 284)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(68, 13)
        Me.LinkLabel2.TabIndex = 16
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Info Updates"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Location = New System.Drawing.Point(145, 287)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(63, 32)
        Me.PictureBox2.TabIndex = 17
        Me.PictureBox2.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(220, 328)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cbDD)
        Me.Controls.Add(Me.cbGame)
        Me.Controls.Add(Me.cbGrap)
        Me.Controls.Add(Me.cbRam)
        Me.Controls.Add(Me.cbProcesseur)
        Me.Controls.Add(Me.cbGlobal)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(236, 366)
        Me.MinimumSize = New System.Drawing.Size(236, 366)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HackWEI v.1.0"
        CType(Me.cbGlobal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbProcesseur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbRam, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbGrap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbGame, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbDD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ofdFichier As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbGlobal As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbProcesseur As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbRam As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbGrap As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbGame As System.Windows.Forms.NumericUpDown
    Friend WithEvents cbDD As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

End Class
