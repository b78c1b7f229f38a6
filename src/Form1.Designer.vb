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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ErrorSet = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtIn = New System.Windows.Forms.MaskedTextBox()
        Me.picCalranix = New System.Windows.Forms.PictureBox()
        Me.lblCurrentVersion = New System.Windows.Forms.Label()
        Me.lstAdsInSoftware = New System.Windows.Forms.ListBox()
        Me.tlpAd = New System.Windows.Forms.TableLayoutPanel()
        Me.lblAdTitle = New System.Windows.Forms.Label()
        Me.lblAdClickHere = New System.Windows.Forms.LinkLabel()
        Me.picAd = New System.Windows.Forms.PictureBox()
        Me.wbrContact = New System.Windows.Forms.WebBrowser()
        CType(Me.ErrorSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCalranix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpAd.SuspendLayout()
        CType(Me.picAd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Ravie", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(147, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 26)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Button1
        '
        Me.Button1.BackgroundImage = My.Resources.Resources.button_smallBlue_search
        Me.Button1.Location = New System.Drawing.Point(203, 55)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "הפעל"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.BackgroundImage = My.Resources.Resources.button_smallBlue_search
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(203, 55)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(65, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "אישור"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ErrorSet
        '
        Me.ErrorSet.ContainerControl = Me
        '
        'txtIn
        '
        Me.txtIn.Location = New System.Drawing.Point(156, 57)
        Me.txtIn.Mask = "00:00"
        Me.txtIn.Name = "txtIn"
        Me.txtIn.Size = New System.Drawing.Size(41, 20)
        Me.txtIn.TabIndex = 0
        Me.txtIn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtIn.ValidatingType = GetType(Date)
        '
        'picCalranix
        '
        Me.picCalranix.BackColor = System.Drawing.Color.Transparent
        Me.picCalranix.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCalranix.Image = My.Resources.Resources.logobmkol
        Me.picCalranix.Location = New System.Drawing.Point(12, 6)
        Me.picCalranix.Name = "picCalranix"
        Me.picCalranix.Size = New System.Drawing.Size(86, 71)
        Me.picCalranix.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picCalranix.TabIndex = 5
        Me.picCalranix.TabStop = False
        '
        'lblCurrentVersion
        '
        Me.lblCurrentVersion.AutoSize = True
        Me.lblCurrentVersion.Location = New System.Drawing.Point(30, 80)
        Me.lblCurrentVersion.Name = "lblCurrentVersion"
        Me.lblCurrentVersion.Size = New System.Drawing.Size(49, 13)
        Me.lblCurrentVersion.TabIndex = 6
        Me.lblCurrentVersion.Text = "00.00.00"
        '
        'lstAdsInSoftware
        '
        Me.lstAdsInSoftware.FormattingEnabled = True
        Me.lstAdsInSoftware.Location = New System.Drawing.Point(281, 23)
        Me.lstAdsInSoftware.Name = "lstAdsInSoftware"
        Me.lstAdsInSoftware.Size = New System.Drawing.Size(38, 17)
        Me.lstAdsInSoftware.TabIndex = 402
        '
        'tlpAd
        '
        Me.tlpAd.BackColor = System.Drawing.Color.White
        Me.tlpAd.ColumnCount = 1
        Me.tlpAd.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpAd.Controls.Add(Me.lblAdTitle, 0, 0)
        Me.tlpAd.Controls.Add(Me.lblAdClickHere, 0, 1)
        Me.tlpAd.Controls.Add(Me.picAd, 0, 2)
        Me.tlpAd.Location = New System.Drawing.Point(2, 96)
        Me.tlpAd.Name = "tlpAd"
        Me.tlpAd.RowCount = 3
        Me.tlpAd.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.tlpAd.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpAd.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
        Me.tlpAd.Size = New System.Drawing.Size(369, 395)
        Me.tlpAd.TabIndex = 403
        '
        'lblAdTitle
        '
        Me.lblAdTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblAdTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAdTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblAdTitle.ForeColor = System.Drawing.Color.Green
        Me.lblAdTitle.Location = New System.Drawing.Point(3, 0)
        Me.lblAdTitle.Name = "lblAdTitle"
        Me.lblAdTitle.Size = New System.Drawing.Size(363, 112)
        Me.lblAdTitle.TabIndex = 352
        Me.lblAdTitle.Text = "אתר לדוגמה - אתר שיש בו הכל"
        Me.lblAdTitle.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lblAdClickHere
        '
        Me.lblAdClickHere.AutoSize = True
        Me.lblAdClickHere.BackColor = System.Drawing.Color.Transparent
        Me.lblAdClickHere.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAdClickHere.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblAdClickHere.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.lblAdClickHere.Location = New System.Drawing.Point(3, 112)
        Me.lblAdClickHere.Name = "lblAdClickHere"
        Me.lblAdClickHere.Size = New System.Drawing.Size(363, 20)
        Me.lblAdClickHere.TabIndex = 351
        Me.lblAdClickHere.TabStop = True
        Me.lblAdClickHere.Text = "לחץ כאן לפרטים נוספים"
        Me.lblAdClickHere.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblAdClickHere.Visible = False
        '
        'picAd
        '
        Me.picAd.BackColor = System.Drawing.Color.Transparent
        Me.picAd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picAd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.picAd.Location = New System.Drawing.Point(3, 135)
        Me.picAd.Name = "picAd"
        Me.picAd.Size = New System.Drawing.Size(363, 257)
        Me.picAd.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picAd.TabIndex = 362
        Me.picAd.TabStop = False
        '
        'wbrContact
        '
        Me.wbrContact.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wbrContact.Location = New System.Drawing.Point(281, 55)
        Me.wbrContact.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbrContact.Name = "wbrContact"
        Me.wbrContact.ScriptErrorsSuppressed = True
        Me.wbrContact.Size = New System.Drawing.Size(38, 22)
        Me.wbrContact.TabIndex = 404
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.addPhotos
        Me.ClientSize = New System.Drawing.Size(368, 487)
        Me.Controls.Add(Me.wbrContact)
        Me.Controls.Add(Me.tlpAd)
        Me.Controls.Add(Me.lstAdsInSoftware)
        Me.Controls.Add(Me.lblCurrentVersion)
        Me.Controls.Add(Me.picCalranix)
        Me.Controls.Add(Me.txtIn)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(500, -1)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "שעון מעורר"
        CType(Me.ErrorSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCalranix, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpAd.ResumeLayout(False)
        Me.tlpAd.PerformLayout()
        CType(Me.picAd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ErrorSet As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtIn As System.Windows.Forms.MaskedTextBox
    Friend WithEvents picCalranix As System.Windows.Forms.PictureBox
    Friend WithEvents lblCurrentVersion As System.Windows.Forms.Label
    Friend WithEvents lstAdsInSoftware As System.Windows.Forms.ListBox
    Friend WithEvents tlpAd As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblAdTitle As System.Windows.Forms.Label
    Friend WithEvents lblAdClickHere As System.Windows.Forms.LinkLabel
    Friend WithEvents picAd As System.Windows.Forms.PictureBox
    Friend WithEvents wbrContact As System.Windows.Forms.WebBrowser

End Class
