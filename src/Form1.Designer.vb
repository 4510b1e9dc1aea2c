Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.cmd1 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd2 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd3 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd6 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd5 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd4 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd7 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd8 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd9 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmd0 = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPlusMinus = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDecimal = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdadd = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSubtract = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdMultiply = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdDivide = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdPowerOf = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdSqrRoot = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdInverse = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdEqual = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdBackspace = New DevExpress.XtraEditors.SimpleButton()
        Me.cmdClearEntry = New DevExpress.XtraEditors.SimpleButton()
        Me.CmdClearAll = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInput = New DevExpress.XtraEditors.TextEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        '
        'cmd1
        '
        Me.cmd1.AllowFocus = False
        Me.cmd1.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd1.Appearance.Options.UseFont = True
        Me.cmd1.Location = New System.Drawing.Point(12, 264)
        Me.cmd1.LookAndFeel.SkinName = "Visual Studio 2013 Dark"
        Me.cmd1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(50, 50)
        Me.cmd1.TabIndex = 0
        Me.cmd1.Text = "1"
        '
        'cmd2
        '
        Me.cmd2.AllowFocus = False
        Me.cmd2.Appearance.BackColor = System.Drawing.Color.Red
        Me.cmd2.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd2.Appearance.Options.UseBackColor = True
        Me.cmd2.Appearance.Options.UseFont = True
        Me.cmd2.Location = New System.Drawing.Point(68, 264)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.Size = New System.Drawing.Size(50, 50)
        Me.cmd2.TabIndex = 0
        Me.cmd2.Text = "2"
        '
        'cmd3
        '
        Me.cmd3.AllowFocus = False
        Me.cmd3.Appearance.BackColor = System.Drawing.Color.Red
        Me.cmd3.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd3.Appearance.Options.UseBackColor = True
        Me.cmd3.Appearance.Options.UseFont = True
        Me.cmd3.Location = New System.Drawing.Point(124, 264)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.Size = New System.Drawing.Size(50, 50)
        Me.cmd3.TabIndex = 0
        Me.cmd3.Text = "3"
        '
        'cmd6
        '
        Me.cmd6.AllowFocus = False
        Me.cmd6.Appearance.BackColor = System.Drawing.Color.Red
        Me.cmd6.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd6.Appearance.Options.UseBackColor = True
        Me.cmd6.Appearance.Options.UseFont = True
        Me.cmd6.Location = New System.Drawing.Point(124, 208)
        Me.cmd6.Name = "cmd6"
        Me.cmd6.Size = New System.Drawing.Size(50, 50)
        Me.cmd6.TabIndex = 0
        Me.cmd6.Text = "6"
        '
        'cmd5
        '
        Me.cmd5.AllowFocus = False
        Me.cmd5.Appearance.BackColor = System.Drawing.Color.Red
        Me.cmd5.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd5.Appearance.Options.UseBackColor = True
        Me.cmd5.Appearance.Options.UseFont = True
        Me.cmd5.Location = New System.Drawing.Point(68, 208)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.Size = New System.Drawing.Size(50, 50)
        Me.cmd5.TabIndex = 0
        Me.cmd5.Text = "5"
        '
        'cmd4
        '
        Me.cmd4.AllowFocus = False
        Me.cmd4.Appearance.BackColor = System.Drawing.Color.Red
        Me.cmd4.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd4.Appearance.Options.UseBackColor = True
        Me.cmd4.Appearance.Options.UseFont = True
        Me.cmd4.Location = New System.Drawing.Point(12, 208)
        Me.cmd4.Name = "cmd4"
        Me.cmd4.Size = New System.Drawing.Size(50, 50)
        Me.cmd4.TabIndex = 0
        Me.cmd4.Text = "4"
        '
        'cmd7
        '
        Me.cmd7.AllowFocus = False
        Me.cmd7.Appearance.BackColor = System.Drawing.Color.Red
        Me.cmd7.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd7.Appearance.Options.UseBackColor = True
        Me.cmd7.Appearance.Options.UseFont = True
        Me.cmd7.Location = New System.Drawing.Point(12, 152)
        Me.cmd7.Name = "cmd7"
        Me.cmd7.Size = New System.Drawing.Size(50, 50)
        Me.cmd7.TabIndex = 0
        Me.cmd7.Text = "7"
        '
        'cmd8
        '
        Me.cmd8.AllowFocus = False
        Me.cmd8.Appearance.BackColor = System.Drawing.Color.Red
        Me.cmd8.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd8.Appearance.Options.UseBackColor = True
        Me.cmd8.Appearance.Options.UseFont = True
        Me.cmd8.Location = New System.Drawing.Point(68, 152)
        Me.cmd8.Name = "cmd8"
        Me.cmd8.Size = New System.Drawing.Size(50, 50)
        Me.cmd8.TabIndex = 0
        Me.cmd8.Text = "8"
        '
        'cmd9
        '
        Me.cmd9.AllowFocus = False
        Me.cmd9.Appearance.BackColor = System.Drawing.Color.Red
        Me.cmd9.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd9.Appearance.Options.UseBackColor = True
        Me.cmd9.Appearance.Options.UseFont = True
        Me.cmd9.Location = New System.Drawing.Point(124, 152)
        Me.cmd9.Name = "cmd9"
        Me.cmd9.Size = New System.Drawing.Size(50, 50)
        Me.cmd9.TabIndex = 0
        Me.cmd9.Text = "9"
        '
        'cmd0
        '
        Me.cmd0.AllowFocus = False
        Me.cmd0.Appearance.BackColor = System.Drawing.Color.Red
        Me.cmd0.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd0.Appearance.Options.UseBackColor = True
        Me.cmd0.Appearance.Options.UseFont = True
        Me.cmd0.Location = New System.Drawing.Point(12, 320)
        Me.cmd0.Name = "cmd0"
        Me.cmd0.Size = New System.Drawing.Size(50, 50)
        Me.cmd0.TabIndex = 0
        Me.cmd0.Text = "0"
        '
        'cmdPlusMinus
        '
        Me.cmdPlusMinus.AllowFocus = False
        Me.cmdPlusMinus.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPlusMinus.Appearance.Options.UseFont = True
        Me.cmdPlusMinus.Location = New System.Drawing.Point(68, 320)
        Me.cmdPlusMinus.Name = "cmdPlusMinus"
        Me.cmdPlusMinus.Size = New System.Drawing.Size(50, 50)
        Me.cmdPlusMinus.TabIndex = 0
        Me.cmdPlusMinus.Text = "+/-"
        '
        'cmdDecimal
        '
        Me.cmdDecimal.AllowFocus = False
        Me.cmdDecimal.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDecimal.Appearance.Options.UseFont = True
        Me.cmdDecimal.Location = New System.Drawing.Point(124, 320)
        Me.cmdDecimal.Name = "cmdDecimal"
        Me.cmdDecimal.Size = New System.Drawing.Size(50, 50)
        Me.cmdDecimal.TabIndex = 0
        Me.cmdDecimal.Text = "."
        '
        'cmdadd
        '
        Me.cmdadd.AllowFocus = False
        Me.cmdadd.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdadd.Appearance.Options.UseFont = True
        Me.cmdadd.Location = New System.Drawing.Point(180, 320)
        Me.cmdadd.Name = "cmdadd"
        Me.cmdadd.Size = New System.Drawing.Size(50, 50)
        Me.cmdadd.TabIndex = 0
        Me.cmdadd.Text = "+"
        '
        'cmdSubtract
        '
        Me.cmdSubtract.AllowFocus = False
        Me.cmdSubtract.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSubtract.Appearance.Options.UseFont = True
        Me.cmdSubtract.Location = New System.Drawing.Point(180, 264)
        Me.cmdSubtract.Name = "cmdSubtract"
        Me.cmdSubtract.Size = New System.Drawing.Size(50, 50)
        Me.cmdSubtract.TabIndex = 0
        Me.cmdSubtract.Text = "-"
        '
        'cmdMultiply
        '
        Me.cmdMultiply.AllowFocus = False
        Me.cmdMultiply.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdMultiply.Appearance.Options.UseFont = True
        Me.cmdMultiply.Location = New System.Drawing.Point(180, 208)
        Me.cmdMultiply.Name = "cmdMultiply"
        Me.cmdMultiply.Size = New System.Drawing.Size(50, 50)
        Me.cmdMultiply.TabIndex = 0
        Me.cmdMultiply.Text = "*"
        '
        'cmdDivide
        '
        Me.cmdDivide.AllowFocus = False
        Me.cmdDivide.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDivide.Appearance.Options.UseFont = True
        Me.cmdDivide.Location = New System.Drawing.Point(180, 152)
        Me.cmdDivide.Name = "cmdDivide"
        Me.cmdDivide.Size = New System.Drawing.Size(50, 50)
        Me.cmdDivide.TabIndex = 0
        Me.cmdDivide.Text = "/"
        '
        'cmdPowerOf
        '
        Me.cmdPowerOf.AllowFocus = False
        Me.cmdPowerOf.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPowerOf.Appearance.Options.UseFont = True
        Me.cmdPowerOf.Location = New System.Drawing.Point(236, 152)
        Me.cmdPowerOf.Name = "cmdPowerOf"
        Me.cmdPowerOf.Size = New System.Drawing.Size(50, 50)
        Me.cmdPowerOf.TabIndex = 0
        Me.cmdPowerOf.Text = "x^"
        '
        'cmdSqrRoot
        '
        Me.cmdSqrRoot.AllowFocus = False
        Me.cmdSqrRoot.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdSqrRoot.Appearance.Options.UseFont = True
        Me.cmdSqrRoot.Location = New System.Drawing.Point(236, 208)
        Me.cmdSqrRoot.Name = "cmdSqrRoot"
        Me.cmdSqrRoot.Size = New System.Drawing.Size(50, 50)
        Me.cmdSqrRoot.TabIndex = 0
        Me.cmdSqrRoot.Text = "√"
        '
        'cmdInverse
        '
        Me.cmdInverse.AllowFocus = False
        Me.cmdInverse.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInverse.Appearance.Options.UseFont = True
        Me.cmdInverse.Location = New System.Drawing.Point(236, 264)
        Me.cmdInverse.Name = "cmdInverse"
        Me.cmdInverse.Size = New System.Drawing.Size(50, 50)
        Me.cmdInverse.TabIndex = 0
        Me.cmdInverse.Text = "1/x"
        '
        'cmdEqual
        '
        Me.cmdEqual.AllowFocus = False
        Me.cmdEqual.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEqual.Appearance.Options.UseFont = True
        Me.cmdEqual.Location = New System.Drawing.Point(236, 320)
        Me.cmdEqual.Name = "cmdEqual"
        Me.cmdEqual.Size = New System.Drawing.Size(50, 50)
        Me.cmdEqual.TabIndex = 0
        Me.cmdEqual.Text = "="
        '
        'cmdBackspace
        '
        Me.cmdBackspace.AllowFocus = False
        Me.cmdBackspace.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBackspace.Appearance.Options.UseFont = True
        Me.cmdBackspace.Location = New System.Drawing.Point(12, 76)
        Me.cmdBackspace.Name = "cmdBackspace"
        Me.cmdBackspace.Size = New System.Drawing.Size(106, 50)
        Me.cmdBackspace.TabIndex = 0
        Me.cmdBackspace.Text = "Backspace"
        '
        'cmdClearEntry
        '
        Me.cmdClearEntry.AllowFocus = False
        Me.cmdClearEntry.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearEntry.Appearance.Options.UseFont = True
        Me.cmdClearEntry.Location = New System.Drawing.Point(124, 76)
        Me.cmdClearEntry.Name = "cmdClearEntry"
        Me.cmdClearEntry.Size = New System.Drawing.Size(78, 50)
        Me.cmdClearEntry.TabIndex = 0
        Me.cmdClearEntry.Text = "CE"
        '
        'CmdClearAll
        '
        Me.CmdClearAll.AllowFocus = False
        Me.CmdClearAll.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdClearAll.Appearance.Options.UseFont = True
        Me.CmdClearAll.Location = New System.Drawing.Point(208, 76)
        Me.CmdClearAll.Name = "CmdClearAll"
        Me.CmdClearAll.Size = New System.Drawing.Size(78, 50)
        Me.CmdClearAll.TabIndex = 0
        Me.CmdClearAll.Text = "C"
        '
        'txtInput
        '
        Me.txtInput.EditValue = ""
        Me.txtInput.Location = New System.Drawing.Point(12, 22)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Properties.AllowFocused = False
        Me.txtInput.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Properties.Appearance.Options.UseFont = True
        Me.txtInput.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.txtInput.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.txtInput.Properties.ReadOnly = True
        Me.txtInput.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtInput.Size = New System.Drawing.Size(274, 28)
        Me.txtInput.TabIndex = 1
        Me.txtInput.TabStop = False
        Me.txtInput.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 25)
        Me.Label1.MaximumSize = New System.Drawing.Size(270, 21)
        Me.Label1.MinimumSize = New System.Drawing.Size(270, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(270, 21)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "0"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(12, 22)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(274, 28)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.Appearance.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Appearance.Options.UseFont = True
        Me.ClientSize = New System.Drawing.Size(299, 382)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.cmdEqual)
        Me.Controls.Add(Me.cmdInverse)
        Me.Controls.Add(Me.cmdSqrRoot)
        Me.Controls.Add(Me.cmdPowerOf)
        Me.Controls.Add(Me.cmdDivide)
        Me.Controls.Add(Me.cmdMultiply)
        Me.Controls.Add(Me.cmdSubtract)
        Me.Controls.Add(Me.cmdadd)
        Me.Controls.Add(Me.cmdDecimal)
        Me.Controls.Add(Me.cmdPlusMinus)
        Me.Controls.Add(Me.cmd0)
        Me.Controls.Add(Me.cmd9)
        Me.Controls.Add(Me.cmd8)
        Me.Controls.Add(Me.CmdClearAll)
        Me.Controls.Add(Me.cmdClearEntry)
        Me.Controls.Add(Me.cmdBackspace)
        Me.Controls.Add(Me.cmd7)
        Me.Controls.Add(Me.cmd4)
        Me.Controls.Add(Me.cmd5)
        Me.Controls.Add(Me.cmd6)
        Me.Controls.Add(Me.cmd3)
        Me.Controls.Add(Me.cmd2)
        Me.Controls.Add(Me.cmd1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Rich Calculator"
        CType(Me.txtInput.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents cmd1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmd0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPlusMinus As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDecimal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdadd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSubtract As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdMultiply As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdDivide As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdPowerOf As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSqrRoot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdInverse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdEqual As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdBackspace As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClearEntry As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdClearAll As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtInput As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class
