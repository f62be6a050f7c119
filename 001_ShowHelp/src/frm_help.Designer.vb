<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_help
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_help))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rdo_marathi = New System.Windows.Forms.RadioButton()
        Me.rdo_english = New System.Windows.Forms.RadioButton()
        Me.rdo_hindi = New System.Windows.Forms.RadioButton()
        Me.cmd_Close = New System.Windows.Forms.Button()
        Me.cmd_Show = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmb_helpTopics = New System.Windows.Forms.ComboBox()
        Me.rdo_voicehelp = New System.Windows.Forms.RadioButton()
        Me.rdo_texthelp = New System.Windows.Forms.RadioButton()
        Me.WMP = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.WMP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.WMP)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(386, 281)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(28, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(335, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "TorriRex 24CaratJewel Ver. 3.0 Help"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackgroundImage = My.Resources.Resources.help_me2
        Me.GroupBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.cmd_Close)
        Me.GroupBox1.Controls.Add(Me.cmd_Show)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmb_helpTopics)
        Me.GroupBox1.Controls.Add(Me.rdo_voicehelp)
        Me.GroupBox1.Controls.Add(Me.rdo_texthelp)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 247)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Location = New System.Drawing.Point(244, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(109, 101)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select Language"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdo_marathi)
        Me.Panel2.Controls.Add(Me.rdo_english)
        Me.Panel2.Controls.Add(Me.rdo_hindi)
        Me.Panel2.Location = New System.Drawing.Point(12, 16)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(89, 80)
        Me.Panel2.TabIndex = 5
        '
        'rdo_marathi
        '
        Me.rdo_marathi.AutoSize = True
        Me.rdo_marathi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo_marathi.Location = New System.Drawing.Point(9, 31)
        Me.rdo_marathi.Name = "rdo_marathi"
        Me.rdo_marathi.Size = New System.Drawing.Size(67, 17)
        Me.rdo_marathi.TabIndex = 0
        Me.rdo_marathi.Text = "Marathi"
        Me.rdo_marathi.UseVisualStyleBackColor = True
        '
        'rdo_english
        '
        Me.rdo_english.AutoSize = True
        Me.rdo_english.Checked = True
        Me.rdo_english.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo_english.Location = New System.Drawing.Point(9, 6)
        Me.rdo_english.Name = "rdo_english"
        Me.rdo_english.Size = New System.Drawing.Size(65, 17)
        Me.rdo_english.TabIndex = 2
        Me.rdo_english.TabStop = True
        Me.rdo_english.Text = "English"
        Me.rdo_english.UseVisualStyleBackColor = True
        '
        'rdo_hindi
        '
        Me.rdo_hindi.AutoSize = True
        Me.rdo_hindi.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo_hindi.Location = New System.Drawing.Point(9, 58)
        Me.rdo_hindi.Name = "rdo_hindi"
        Me.rdo_hindi.Size = New System.Drawing.Size(53, 17)
        Me.rdo_hindi.TabIndex = 1
        Me.rdo_hindi.Text = "Hindi"
        Me.rdo_hindi.UseVisualStyleBackColor = True
        '
        'cmd_Close
        '
        Me.cmd_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmd_Close.Location = New System.Drawing.Point(310, 205)
        Me.cmd_Close.Name = "cmd_Close"
        Me.cmd_Close.Size = New System.Drawing.Size(52, 23)
        Me.cmd_Close.TabIndex = 9
        Me.cmd_Close.Text = "C&lose"
        Me.cmd_Close.UseVisualStyleBackColor = True
        '
        'cmd_Show
        '
        Me.cmd_Show.Location = New System.Drawing.Point(252, 205)
        Me.cmd_Show.Name = "cmd_Show"
        Me.cmd_Show.Size = New System.Drawing.Size(52, 23)
        Me.cmd_Show.TabIndex = 8
        Me.cmd_Show.Text = "&Show"
        Me.cmd_Show.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(85, 174)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(105, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Select Help Topic"
        '
        'cmb_helpTopics
        '
        Me.cmb_helpTopics.BackColor = System.Drawing.Color.White
        Me.cmb_helpTopics.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_helpTopics.FormattingEnabled = True
        Me.cmb_helpTopics.Location = New System.Drawing.Point(193, 171)
        Me.cmb_helpTopics.Name = "cmb_helpTopics"
        Me.cmb_helpTopics.Size = New System.Drawing.Size(179, 21)
        Me.cmb_helpTopics.TabIndex = 7
        '
        'rdo_voicehelp
        '
        Me.rdo_voicehelp.AutoSize = True
        Me.rdo_voicehelp.BackColor = System.Drawing.Color.Transparent
        Me.rdo_voicehelp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo_voicehelp.Location = New System.Drawing.Point(172, 41)
        Me.rdo_voicehelp.Name = "rdo_voicehelp"
        Me.rdo_voicehelp.Size = New System.Drawing.Size(90, 18)
        Me.rdo_voicehelp.TabIndex = 3
        Me.rdo_voicehelp.TabStop = True
        Me.rdo_voicehelp.Text = "Voice Help"
        Me.rdo_voicehelp.UseVisualStyleBackColor = False
        '
        'rdo_texthelp
        '
        Me.rdo_texthelp.AutoSize = True
        Me.rdo_texthelp.BackColor = System.Drawing.Color.Transparent
        Me.rdo_texthelp.Checked = True
        Me.rdo_texthelp.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdo_texthelp.Location = New System.Drawing.Point(172, 15)
        Me.rdo_texthelp.Name = "rdo_texthelp"
        Me.rdo_texthelp.Size = New System.Drawing.Size(84, 18)
        Me.rdo_texthelp.TabIndex = 4
        Me.rdo_texthelp.TabStop = True
        Me.rdo_texthelp.Text = "Text Help"
        Me.rdo_texthelp.UseVisualStyleBackColor = False
        '
        'WMP
        '
        Me.WMP.Enabled = True
        Me.WMP.Location = New System.Drawing.Point(369, 3)
        Me.WMP.Name = "WMP"
        Me.WMP.OcxState = CType(resources.GetObject("WMP.OcxState"), System.Windows.Forms.AxHost.State)
        Me.WMP.Size = New System.Drawing.Size(0, 10)
        Me.WMP.TabIndex = 10
        '
        'frm_help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.cmd_Close
        Me.ClientSize = New System.Drawing.Size(396, 291)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frm_help"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.WMP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdo_voicehelp As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_texthelp As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdo_english As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_hindi As System.Windows.Forms.RadioButton
    Friend WithEvents rdo_marathi As System.Windows.Forms.RadioButton
    Friend WithEvents cmb_helpTopics As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmd_Show As System.Windows.Forms.Button
    Friend WithEvents cmd_Close As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents WMP As AxWMPLib.AxWindowsMediaPlayer
End Class
