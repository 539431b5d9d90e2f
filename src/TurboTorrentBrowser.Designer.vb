<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TurboTorrentBrowser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TurboTorrentBrowser))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.THEPIRATEBAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThePirateBayToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TheOldPirateBayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KICKASSTORRENTSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TORRENTZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YTSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EXTRATORRENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EZTVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RARBGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ISOHUNTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LIMETORRENTSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YIFYTORRENTSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BITSNOOPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SUMOTORRENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TORRENTDOWNLOADSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TORRENTHOUNDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DEMONOIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FENOPYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BITPORTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TORLOCKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BOXOPUSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTSCENEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TOORGLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SEEDPEERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VCDQToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TORRENTFUNKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.THUNDERBYTESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Green
        Me.Label1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(73, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 14)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Windows: 8MZ1KL"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.AppStarting
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(53, 26)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 83)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1312, 344)
        Me.WebBrowser1.TabIndex = 5
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Green
        Me.MenuStrip1.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.THEPIRATEBAYToolStripMenuItem, Me.KICKASSTORRENTSToolStripMenuItem, Me.TORRENTZToolStripMenuItem, Me.YTSToolStripMenuItem, Me.EXTRATORRENTToolStripMenuItem, Me.EZTVToolStripMenuItem, Me.RARBGToolStripMenuItem, Me.ISOHUNTToolStripMenuItem, Me.XToolStripMenuItem, Me.LIMETORRENTSToolStripMenuItem, Me.YIFYTORRENTSToolStripMenuItem, Me.BITSNOOPToolStripMenuItem, Me.SUMOTORRENTToolStripMenuItem, Me.TORRENTDOWNLOADSToolStripMenuItem, Me.TORRENTHOUNDToolStripMenuItem, Me.DEMONOIDToolStripMenuItem, Me.FENOPYToolStripMenuItem, Me.BITPORTToolStripMenuItem, Me.TORLOCKToolStripMenuItem, Me.BOXOPUSToolStripMenuItem, Me.BTSCENEToolStripMenuItem, Me.TOORGLEToolStripMenuItem, Me.SEEDPEERToolStripMenuItem, Me.VCDQToolStripMenuItem, Me.TORRENTFUNKToolStripMenuItem, Me.THUNDERBYTESToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1312, 46)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "Torrents Menustrip"
        '
        'THEPIRATEBAYToolStripMenuItem
        '
        Me.THEPIRATEBAYToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ThePirateBayToolStripMenuItem1, Me.TheOldPirateBayToolStripMenuItem})
        Me.THEPIRATEBAYToolStripMenuItem.Name = "THEPIRATEBAYToolStripMenuItem"
        Me.THEPIRATEBAYToolStripMenuItem.Size = New System.Drawing.Size(146, 21)
        Me.THEPIRATEBAYToolStripMenuItem.Text = "THE PIRATE BAY"
        '
        'ThePirateBayToolStripMenuItem1
        '
        Me.ThePirateBayToolStripMenuItem1.Name = "ThePirateBayToolStripMenuItem1"
        Me.ThePirateBayToolStripMenuItem1.Size = New System.Drawing.Size(238, 22)
        Me.ThePirateBayToolStripMenuItem1.Text = "The Pirate Bay"
        '
        'TheOldPirateBayToolStripMenuItem
        '
        Me.TheOldPirateBayToolStripMenuItem.Name = "TheOldPirateBayToolStripMenuItem"
        Me.TheOldPirateBayToolStripMenuItem.Size = New System.Drawing.Size(238, 22)
        Me.TheOldPirateBayToolStripMenuItem.Text = "The Old Pirate Bay"
        '
        'KICKASSTORRENTSToolStripMenuItem
        '
        Me.KICKASSTORRENTSToolStripMenuItem.Name = "KICKASSTORRENTSToolStripMenuItem"
        Me.KICKASSTORRENTSToolStripMenuItem.Size = New System.Drawing.Size(155, 21)
        Me.KICKASSTORRENTSToolStripMenuItem.Text = "KICKASSTORRENTS"
        '
        'TORRENTZToolStripMenuItem
        '
        Me.TORRENTZToolStripMenuItem.Name = "TORRENTZToolStripMenuItem"
        Me.TORRENTZToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.TORRENTZToolStripMenuItem.Text = "TORRENTZ"
        '
        'YTSToolStripMenuItem
        '
        Me.YTSToolStripMenuItem.Name = "YTSToolStripMenuItem"
        Me.YTSToolStripMenuItem.Size = New System.Drawing.Size(47, 21)
        Me.YTSToolStripMenuItem.Text = "YTS"
        '
        'EXTRATORRENTToolStripMenuItem
        '
        Me.EXTRATORRENTToolStripMenuItem.Name = "EXTRATORRENTToolStripMenuItem"
        Me.EXTRATORRENTToolStripMenuItem.Size = New System.Drawing.Size(128, 21)
        Me.EXTRATORRENTToolStripMenuItem.Text = "EXTRATORRENT"
        '
        'EZTVToolStripMenuItem
        '
        Me.EZTVToolStripMenuItem.Name = "EZTVToolStripMenuItem"
        Me.EZTVToolStripMenuItem.Size = New System.Drawing.Size(56, 21)
        Me.EZTVToolStripMenuItem.Text = "EZTV"
        '
        'RARBGToolStripMenuItem
        '
        Me.RARBGToolStripMenuItem.Name = "RARBGToolStripMenuItem"
        Me.RARBGToolStripMenuItem.Size = New System.Drawing.Size(65, 21)
        Me.RARBGToolStripMenuItem.Text = "RARBG"
        '
        'ISOHUNTToolStripMenuItem
        '
        Me.ISOHUNTToolStripMenuItem.Name = "ISOHUNTToolStripMenuItem"
        Me.ISOHUNTToolStripMenuItem.Size = New System.Drawing.Size(83, 21)
        Me.ISOHUNTToolStripMenuItem.Text = "ISOHUNT"
        '
        'XToolStripMenuItem
        '
        Me.XToolStripMenuItem.Name = "XToolStripMenuItem"
        Me.XToolStripMenuItem.Size = New System.Drawing.Size(65, 21)
        Me.XToolStripMenuItem.Text = "1337X"
        '
        'LIMETORRENTSToolStripMenuItem
        '
        Me.LIMETORRENTSToolStripMenuItem.Name = "LIMETORRENTSToolStripMenuItem"
        Me.LIMETORRENTSToolStripMenuItem.Size = New System.Drawing.Size(128, 21)
        Me.LIMETORRENTSToolStripMenuItem.Text = "LIMETORRENTS"
        '
        'YIFYTORRENTSToolStripMenuItem
        '
        Me.YIFYTORRENTSToolStripMenuItem.Name = "YIFYTORRENTSToolStripMenuItem"
        Me.YIFYTORRENTSToolStripMenuItem.Size = New System.Drawing.Size(128, 21)
        Me.YIFYTORRENTSToolStripMenuItem.Text = "YIFYTORRENTS"
        '
        'BITSNOOPToolStripMenuItem
        '
        Me.BITSNOOPToolStripMenuItem.Name = "BITSNOOPToolStripMenuItem"
        Me.BITSNOOPToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.BITSNOOPToolStripMenuItem.Text = "BITSNOOP"
        '
        'SUMOTORRENTToolStripMenuItem
        '
        Me.SUMOTORRENTToolStripMenuItem.Name = "SUMOTORRENTToolStripMenuItem"
        Me.SUMOTORRENTToolStripMenuItem.Size = New System.Drawing.Size(119, 21)
        Me.SUMOTORRENTToolStripMenuItem.Text = "SUMOTORRENT"
        '
        'TORRENTDOWNLOADSToolStripMenuItem
        '
        Me.TORRENTDOWNLOADSToolStripMenuItem.Name = "TORRENTDOWNLOADSToolStripMenuItem"
        Me.TORRENTDOWNLOADSToolStripMenuItem.Size = New System.Drawing.Size(164, 21)
        Me.TORRENTDOWNLOADSToolStripMenuItem.Text = "TORRENTDOWNLOADS"
        '
        'TORRENTHOUNDToolStripMenuItem
        '
        Me.TORRENTHOUNDToolStripMenuItem.Name = "TORRENTHOUNDToolStripMenuItem"
        Me.TORRENTHOUNDToolStripMenuItem.Size = New System.Drawing.Size(128, 21)
        Me.TORRENTHOUNDToolStripMenuItem.Text = "TORRENTHOUND"
        '
        'DEMONOIDToolStripMenuItem
        '
        Me.DEMONOIDToolStripMenuItem.Name = "DEMONOIDToolStripMenuItem"
        Me.DEMONOIDToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.DEMONOIDToolStripMenuItem.Text = "DEMONOID"
        '
        'FENOPYToolStripMenuItem
        '
        Me.FENOPYToolStripMenuItem.Name = "FENOPYToolStripMenuItem"
        Me.FENOPYToolStripMenuItem.Size = New System.Drawing.Size(74, 21)
        Me.FENOPYToolStripMenuItem.Text = "FENOPY"
        '
        'BITPORTToolStripMenuItem
        '
        Me.BITPORTToolStripMenuItem.Name = "BITPORTToolStripMenuItem"
        Me.BITPORTToolStripMenuItem.Size = New System.Drawing.Size(83, 21)
        Me.BITPORTToolStripMenuItem.Text = "BITPORT"
        '
        'TORLOCKToolStripMenuItem
        '
        Me.TORLOCKToolStripMenuItem.Name = "TORLOCKToolStripMenuItem"
        Me.TORLOCKToolStripMenuItem.Size = New System.Drawing.Size(83, 21)
        Me.TORLOCKToolStripMenuItem.Text = "TORLOCK"
        '
        'BOXOPUSToolStripMenuItem
        '
        Me.BOXOPUSToolStripMenuItem.Name = "BOXOPUSToolStripMenuItem"
        Me.BOXOPUSToolStripMenuItem.Size = New System.Drawing.Size(83, 21)
        Me.BOXOPUSToolStripMenuItem.Text = "BOXOPUS"
        '
        'BTSCENEToolStripMenuItem
        '
        Me.BTSCENEToolStripMenuItem.Name = "BTSCENEToolStripMenuItem"
        Me.BTSCENEToolStripMenuItem.Size = New System.Drawing.Size(83, 21)
        Me.BTSCENEToolStripMenuItem.Text = "BTSCENE"
        '
        'TOORGLEToolStripMenuItem
        '
        Me.TOORGLEToolStripMenuItem.Name = "TOORGLEToolStripMenuItem"
        Me.TOORGLEToolStripMenuItem.Size = New System.Drawing.Size(83, 21)
        Me.TOORGLEToolStripMenuItem.Text = "TOORGLE"
        '
        'SEEDPEERToolStripMenuItem
        '
        Me.SEEDPEERToolStripMenuItem.Name = "SEEDPEERToolStripMenuItem"
        Me.SEEDPEERToolStripMenuItem.Size = New System.Drawing.Size(92, 21)
        Me.SEEDPEERToolStripMenuItem.Text = "SEEDPEER"
        '
        'VCDQToolStripMenuItem
        '
        Me.VCDQToolStripMenuItem.Name = "VCDQToolStripMenuItem"
        Me.VCDQToolStripMenuItem.Size = New System.Drawing.Size(56, 21)
        Me.VCDQToolStripMenuItem.Text = "VCDQ"
        '
        'TORRENTFUNKToolStripMenuItem
        '
        Me.TORRENTFUNKToolStripMenuItem.Name = "TORRENTFUNKToolStripMenuItem"
        Me.TORRENTFUNKToolStripMenuItem.Size = New System.Drawing.Size(128, 21)
        Me.TORRENTFUNKToolStripMenuItem.Text = "TORRENT FUNK"
        '
        'THUNDERBYTESToolStripMenuItem
        '
        Me.THUNDERBYTESToolStripMenuItem.Name = "THUNDERBYTESToolStripMenuItem"
        Me.THUNDERBYTESToolStripMenuItem.Size = New System.Drawing.Size(128, 21)
        Me.THUNDERBYTESToolStripMenuItem.Text = "THUNDERBYTES"
        '
        'TurboTorrentBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(1312, 428)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "TurboTorrentBrowser"
        Me.Text = "Turbo Torrent Browser"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents WebBrowser1 As WebBrowser
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents THEPIRATEBAYToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ThePirateBayToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents TheOldPirateBayToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KICKASSTORRENTSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TORRENTZToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YTSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EXTRATORRENTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EZTVToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RARBGToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ISOHUNTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents XToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LIMETORRENTSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents YIFYTORRENTSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BITSNOOPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SUMOTORRENTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TORRENTDOWNLOADSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TORRENTHOUNDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents DEMONOIDToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FENOPYToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BITPORTToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TORLOCKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BOXOPUSToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BTSCENEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TOORGLEToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SEEDPEERToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents VCDQToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TORRENTFUNKToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents THUNDERBYTESToolStripMenuItem As ToolStripMenuItem
End Class
