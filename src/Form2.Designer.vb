<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.AboutMe = New System.Windows.Forms.GroupBox()
        Me.Copy = New System.Windows.Forms.Label()
        Me.Cname = New System.Windows.Forms.Label()
        Me.V = New System.Windows.Forms.Label()
        Me.Pname = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.AboutMe.SuspendLayout()
        Me.SuspendLayout()
        '
        'AboutMe
        '
        Me.AboutMe.Controls.Add(Me.Copy)
        Me.AboutMe.Controls.Add(Me.Cname)
        Me.AboutMe.Controls.Add(Me.V)
        Me.AboutMe.Controls.Add(Me.Pname)
        Me.AboutMe.ForeColor = System.Drawing.Color.Green
        Me.AboutMe.Location = New System.Drawing.Point(14, 7)
        Me.AboutMe.Name = "AboutMe"
        Me.AboutMe.Size = New System.Drawing.Size(350, 96)
        Me.AboutMe.TabIndex = 0
        Me.AboutMe.TabStop = False
        '
        'Copy
        '
        Me.Copy.AutoSize = True
        Me.Copy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Copy.Location = New System.Drawing.Point(100, 78)
        Me.Copy.Name = "Copy"
        Me.Copy.Size = New System.Drawing.Size(0, 13)
        Me.Copy.TabIndex = 4
        '
        'Cname
        '
        Me.Cname.AutoSize = True
        Me.Cname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Cname.Location = New System.Drawing.Point(165, 58)
        Me.Cname.Name = "Cname"
        Me.Cname.Size = New System.Drawing.Size(0, 13)
        Me.Cname.TabIndex = 3
        '
        'V
        '
        Me.V.AutoSize = True
        Me.V.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.V.Location = New System.Drawing.Point(165, 36)
        Me.V.Name = "V"
        Me.V.Size = New System.Drawing.Size(0, 13)
        Me.V.TabIndex = 2
        '
        'Pname
        '
        Me.Pname.AutoSize = True
        Me.Pname.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Pname.Location = New System.Drawing.Point(165, 16)
        Me.Pname.Name = "Pname"
        Me.Pname.Size = New System.Drawing.Size(0, 13)
        Me.Pname.TabIndex = 1
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1000
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(376, 115)
        Me.Controls.Add(Me.AboutMe)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form2"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form2"
        Me.AboutMe.ResumeLayout(False)
        Me.AboutMe.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AboutMe As System.Windows.Forms.GroupBox
    Friend WithEvents Copy As System.Windows.Forms.Label
    Friend WithEvents Cname As System.Windows.Forms.Label
    Friend WithEvents V As System.Windows.Forms.Label
    Friend WithEvents Pname As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class
