<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1d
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1d))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3e = New System.Windows.Forms.TextBox()
        Me.TextBox4h = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowAllLIstToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HindiKeybordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemeColorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShortCutKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeakSettingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.Aboutme1 = New DDictionary.aboutme()
        Me.Addnew1 = New DDictionary.addnew()
        Me.Update1 = New DDictionary.update()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(12, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(252, 29)
        Me.TextBox1.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Kruti Dev 010", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(526, 27)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(252, 28)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox3e
        '
        Me.TextBox3e.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3e.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3e.Location = New System.Drawing.Point(269, 58)
        Me.TextBox3e.Multiline = True
        Me.TextBox3e.Name = "TextBox3e"
        Me.TextBox3e.Size = New System.Drawing.Size(252, 289)
        Me.TextBox3e.TabIndex = 2
        '
        'TextBox4h
        '
        Me.TextBox4h.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4h.Location = New System.Drawing.Point(269, 58)
        Me.TextBox4h.Multiline = True
        Me.TextBox4h.Name = "TextBox4h"
        Me.TextBox4h.Size = New System.Drawing.Size(252, 289)
        Me.TextBox4h.TabIndex = 3
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 24
        Me.ListBox1.Location = New System.Drawing.Point(12, 58)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(252, 292)
        Me.ListBox1.TabIndex = 5
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Location = New System.Drawing.Point(526, 58)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(252, 303)
        Me.ListBox2.TabIndex = 6
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditToolStripMenuItem, Me.ToolStripMenuItem3, Me.HelpToolStripMenuItem, Me.CToolStripMenuItem, Me.SpeakSettingToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(786, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(268, 27)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(252, 29)
        Me.TextBox3.TabIndex = 8
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gold
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button102)
        Me.Panel1.Controls.Add(Me.Button101)
        Me.Panel1.Controls.Add(Me.Button93)
        Me.Panel1.Controls.Add(Me.Button81)
        Me.Panel1.Controls.Add(Me.Button82)
        Me.Panel1.Controls.Add(Me.Button83)
        Me.Panel1.Controls.Add(Me.Button84)
        Me.Panel1.Controls.Add(Me.Button85)
        Me.Panel1.Controls.Add(Me.Button86)
        Me.Panel1.Controls.Add(Me.Button87)
        Me.Panel1.Controls.Add(Me.Button88)
        Me.Panel1.Controls.Add(Me.Button89)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button71)
        Me.Panel1.Controls.Add(Me.Button72)
        Me.Panel1.Controls.Add(Me.Button73)
        Me.Panel1.Controls.Add(Me.Button74)
        Me.Panel1.Controls.Add(Me.Button75)
        Me.Panel1.Controls.Add(Me.Button76)
        Me.Panel1.Controls.Add(Me.Button77)
        Me.Panel1.Controls.Add(Me.Button78)
        Me.Panel1.Controls.Add(Me.Button79)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button61)
        Me.Panel1.Controls.Add(Me.Button62)
        Me.Panel1.Controls.Add(Me.Button63)
        Me.Panel1.Controls.Add(Me.Button64)
        Me.Panel1.Controls.Add(Me.Button65)
        Me.Panel1.Controls.Add(Me.Button66)
        Me.Panel1.Controls.Add(Me.Button67)
        Me.Panel1.Controls.Add(Me.Button68)
        Me.Panel1.Controls.Add(Me.Button69)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button51)
        Me.Panel1.Controls.Add(Me.Button52)
        Me.Panel1.Controls.Add(Me.Button53)
        Me.Panel1.Controls.Add(Me.Button54)
        Me.Panel1.Controls.Add(Me.Button55)
        Me.Panel1.Controls.Add(Me.Button56)
        Me.Panel1.Controls.Add(Me.Button57)
        Me.Panel1.Controls.Add(Me.Button58)
        Me.Panel1.Controls.Add(Me.Button59)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Button41)
        Me.Panel1.Controls.Add(Me.Button42)
        Me.Panel1.Controls.Add(Me.Button43)
        Me.Panel1.Controls.Add(Me.Button44)
        Me.Panel1.Controls.Add(Me.Button45)
        Me.Panel1.Controls.Add(Me.Button46)
        Me.Panel1.Controls.Add(Me.Button47)
        Me.Panel1.Controls.Add(Me.Button48)
        Me.Panel1.Controls.Add(Me.Button49)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.Button31)
        Me.Panel1.Controls.Add(Me.Button32)
        Me.Panel1.Controls.Add(Me.Button33)
        Me.Panel1.Controls.Add(Me.Button34)
        Me.Panel1.Controls.Add(Me.Button35)
        Me.Panel1.Controls.Add(Me.Button36)
        Me.Panel1.Controls.Add(Me.Button37)
        Me.Panel1.Controls.Add(Me.Button38)
        Me.Panel1.Controls.Add(Me.Button39)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button21)
        Me.Panel1.Controls.Add(Me.Button22)
        Me.Panel1.Controls.Add(Me.Button23)
        Me.Panel1.Controls.Add(Me.Button24)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.Button26)
        Me.Panel1.Controls.Add(Me.Button27)
        Me.Panel1.Controls.Add(Me.Button28)
        Me.Panel1.Controls.Add(Me.Button29)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Button11)
        Me.Panel1.Controls.Add(Me.Button12)
        Me.Panel1.Controls.Add(Me.Button13)
        Me.Panel1.Controls.Add(Me.Button14)
        Me.Panel1.Controls.Add(Me.Button15)
        Me.Panel1.Controls.Add(Me.Button16)
        Me.Panel1.Controls.Add(Me.Button17)
        Me.Panel1.Controls.Add(Me.Button18)
        Me.Panel1.Controls.Add(Me.Button19)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button9)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Button91)
        Me.Panel1.Controls.Add(Me.Button94)
        Me.Panel1.Controls.Add(Me.Button95)
        Me.Panel1.Controls.Add(Me.Button96)
        Me.Panel1.Controls.Add(Me.Button97)
        Me.Panel1.Controls.Add(Me.Button98)
        Me.Panel1.Controls.Add(Me.Button99)
        Me.Panel1.Controls.Add(Me.Button92)
        Me.Panel1.Controls.Add(Me.Button90)
        Me.Panel1.Controls.Add(Me.Button80)
        Me.Panel1.Controls.Add(Me.Button70)
        Me.Panel1.Controls.Add(Me.Button60)
        Me.Panel1.Controls.Add(Me.Button50)
        Me.Panel1.Controls.Add(Me.Button40)
        Me.Panel1.Controls.Add(Me.Button30)
        Me.Panel1.Controls.Add(Me.Button20)
        Me.Panel1.Controls.Add(Me.Button100)
        Me.Panel1.Location = New System.Drawing.Point(67, 39)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(307, 311)
        Me.Panel1.TabIndex = 12
        '
        'Button102
        '
        Me.Button102.Location = New System.Drawing.Point(145, 0)
        Me.Button102.Name = "Button102"
        Me.Button102.Size = New System.Drawing.Size(43, 23)
        Me.Button102.TabIndex = 357
        Me.Button102.Text = "Clear"
        Me.Button102.UseVisualStyleBackColor = True
        '
        'Button101
        '
        Me.Button101.Location = New System.Drawing.Point(272, 2)
        Me.Button101.Name = "Button101"
        Me.Button101.Size = New System.Drawing.Size(23, 22)
        Me.Button101.TabIndex = 356
        Me.Button101.Text = "X"
        Me.Button101.UseVisualStyleBackColor = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(192, 0)
        Me.Button93.Name = "Button93"
        Me.Button93.Size = New System.Drawing.Size(75, 23)
        Me.Button93.TabIndex = 355
        Me.Button93.Text = "Back space"
        Me.Button93.UseVisualStyleBackColor = True
        '
        'Button81
        '
        Me.Button81.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.Black
        Me.Button81.Location = New System.Drawing.Point(271, 271)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(25, 27)
        Me.Button81.TabIndex = 353
        Me.Button81.Text = " z"
        Me.Button81.UseVisualStyleBackColor = True
        '
        'Button82
        '
        Me.Button82.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.Black
        Me.Button82.Location = New System.Drawing.Point(241, 271)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(25, 27)
        Me.Button82.TabIndex = 352
        Me.Button82.Text = " Z"
        Me.Button82.UseVisualStyleBackColor = True
        '
        'Button83
        '
        Me.Button83.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.ForeColor = System.Drawing.Color.Black
        Me.Button83.Location = New System.Drawing.Point(212, 271)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(25, 27)
        Me.Button83.TabIndex = 351
        Me.Button83.Text = " `"
        Me.Button83.UseVisualStyleBackColor = True
        '
        'Button84
        '
        Me.Button84.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.ForeColor = System.Drawing.Color.Black
        Me.Button84.Location = New System.Drawing.Point(182, 271)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(25, 27)
        Me.Button84.TabIndex = 350
        Me.Button84.Text = "%"
        Me.Button84.UseVisualStyleBackColor = True
        '
        'Button85
        '
        Me.Button85.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.ForeColor = System.Drawing.Color.Black
        Me.Button85.Location = New System.Drawing.Point(152, 271)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(25, 27)
        Me.Button85.TabIndex = 349
        Me.Button85.Text = " a"
        Me.Button85.UseVisualStyleBackColor = True
        '
        'Button86
        '
        Me.Button86.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.ForeColor = System.Drawing.Color.Black
        Me.Button86.Location = New System.Drawing.Point(124, 271)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(25, 27)
        Me.Button86.TabIndex = 348
        Me.Button86.Text = " S"
        Me.Button86.UseVisualStyleBackColor = True
        '
        'Button87
        '
        Me.Button87.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.ForeColor = System.Drawing.Color.Black
        Me.Button87.Location = New System.Drawing.Point(95, 271)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(25, 27)
        Me.Button87.TabIndex = 347
        Me.Button87.Text = " s"
        Me.Button87.UseVisualStyleBackColor = True
        '
        'Button88
        '
        Me.Button88.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.ForeColor = System.Drawing.Color.Black
        Me.Button88.Location = New System.Drawing.Point(65, 271)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(25, 27)
        Me.Button88.TabIndex = 346
        Me.Button88.Text = ",s"
        Me.Button88.UseVisualStyleBackColor = True
        '
        'Button89
        '
        Me.Button89.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button89.ForeColor = System.Drawing.Color.Black
        Me.Button89.Location = New System.Drawing.Point(36, 271)
        Me.Button89.Name = "Button89"
        Me.Button89.Size = New System.Drawing.Size(25, 27)
        Me.Button89.TabIndex = 345
        Me.Button89.Text = ","
        Me.Button89.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(9, 271)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 27)
        Me.Button1.TabIndex = 344
        Me.Button1.Text = "_"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button71
        '
        Me.Button71.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button71.ForeColor = System.Drawing.Color.Black
        Me.Button71.Location = New System.Drawing.Point(271, 241)
        Me.Button71.Name = "Button71"
        Me.Button71.Size = New System.Drawing.Size(25, 27)
        Me.Button71.TabIndex = 343
        Me.Button71.Text = " w"
        Me.Button71.UseVisualStyleBackColor = True
        '
        'Button72
        '
        Me.Button72.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button72.ForeColor = System.Drawing.Color.Black
        Me.Button72.Location = New System.Drawing.Point(241, 241)
        Me.Button72.Name = "Button72"
        Me.Button72.Size = New System.Drawing.Size(25, 27)
        Me.Button72.TabIndex = 342
        Me.Button72.Text = "Å"
        Me.Button72.UseVisualStyleBackColor = True
        '
        'Button73
        '
        Me.Button73.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button73.ForeColor = System.Drawing.Color.Black
        Me.Button73.Location = New System.Drawing.Point(212, 241)
        Me.Button73.Name = "Button73"
        Me.Button73.Size = New System.Drawing.Size(25, 27)
        Me.Button73.TabIndex = 341
        Me.Button73.Text = " q"
        Me.Button73.UseVisualStyleBackColor = True
        '
        'Button74
        '
        Me.Button74.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button74.ForeColor = System.Drawing.Color.Black
        Me.Button74.Location = New System.Drawing.Point(182, 241)
        Me.Button74.Name = "Button74"
        Me.Button74.Size = New System.Drawing.Size(25, 27)
        Me.Button74.TabIndex = 340
        Me.Button74.Text = "m"
        Me.Button74.UseVisualStyleBackColor = True
        '
        'Button75
        '
        Me.Button75.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button75.ForeColor = System.Drawing.Color.Black
        Me.Button75.Location = New System.Drawing.Point(152, 241)
        Me.Button75.Name = "Button75"
        Me.Button75.Size = New System.Drawing.Size(25, 27)
        Me.Button75.TabIndex = 339
        Me.Button75.Text = "h"
        Me.Button75.UseVisualStyleBackColor = True
        '
        'Button76
        '
        Me.Button76.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button76.ForeColor = System.Drawing.Color.Black
        Me.Button76.Location = New System.Drawing.Point(124, 241)
        Me.Button76.Name = "Button76"
        Me.Button76.Size = New System.Drawing.Size(25, 27)
        Me.Button76.TabIndex = 338
        Me.Button76.Text = "bZ"
        Me.Button76.UseVisualStyleBackColor = True
        '
        'Button77
        '
        Me.Button77.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button77.ForeColor = System.Drawing.Color.Black
        Me.Button77.Location = New System.Drawing.Point(95, 241)
        Me.Button77.Name = "Button77"
        Me.Button77.Size = New System.Drawing.Size(25, 27)
        Me.Button77.TabIndex = 337
        Me.Button77.Text = "f"
        Me.Button77.UseVisualStyleBackColor = True
        '
        'Button78
        '
        Me.Button78.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.Black
        Me.Button78.Location = New System.Drawing.Point(65, 241)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(25, 27)
        Me.Button78.TabIndex = 336
        Me.Button78.Text = "b"
        Me.Button78.UseVisualStyleBackColor = True
        '
        'Button79
        '
        Me.Button79.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.Black
        Me.Button79.Location = New System.Drawing.Point(36, 241)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(25, 27)
        Me.Button79.TabIndex = 335
        Me.Button79.Text = "k"
        Me.Button79.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(9, 241)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 27)
        Me.Button2.TabIndex = 334
        Me.Button2.Text = "v"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button61
        '
        Me.Button61.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button61.ForeColor = System.Drawing.Color.Black
        Me.Button61.Location = New System.Drawing.Point(271, 210)
        Me.Button61.Name = "Button61"
        Me.Button61.Size = New System.Drawing.Size(25, 27)
        Me.Button61.TabIndex = 333
        Me.Button61.Text = "K"
        Me.Button61.UseVisualStyleBackColor = True
        '
        'Button62
        '
        Me.Button62.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button62.ForeColor = System.Drawing.Color.Black
        Me.Button62.Location = New System.Drawing.Point(241, 210)
        Me.Button62.Name = "Button62"
        Me.Button62.Size = New System.Drawing.Size(25, 27)
        Me.Button62.TabIndex = 332
        Me.Button62.Text = "="
        Me.Button62.UseVisualStyleBackColor = True
        '
        'Button63
        '
        Me.Button63.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button63.ForeColor = System.Drawing.Color.Black
        Me.Button63.Location = New System.Drawing.Point(212, 210)
        Me.Button63.Name = "Button63"
        Me.Button63.Size = New System.Drawing.Size(25, 27)
        Me.Button63.TabIndex = 331
        Me.Button63.Text = "{"
        Me.Button63.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.ForeColor = System.Drawing.Color.Black
        Me.Button64.Location = New System.Drawing.Point(182, 210)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(26, 27)
        Me.Button64.TabIndex = 330
        Me.Button64.Text = "{k"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button65
        '
        Me.Button65.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button65.ForeColor = System.Drawing.Color.Black
        Me.Button65.Location = New System.Drawing.Point(152, 210)
        Me.Button65.Name = "Button65"
        Me.Button65.Size = New System.Drawing.Size(25, 27)
        Me.Button65.TabIndex = 329
        Me.Button65.Text = "â"
        Me.Button65.UseVisualStyleBackColor = True
        '
        'Button66
        '
        Me.Button66.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button66.ForeColor = System.Drawing.Color.Black
        Me.Button66.Location = New System.Drawing.Point(124, 210)
        Me.Button66.Name = "Button66"
        Me.Button66.Size = New System.Drawing.Size(25, 27)
        Me.Button66.TabIndex = 328
        Me.Button66.Text = "g"
        Me.Button66.UseVisualStyleBackColor = True
        '
        'Button67
        '
        Me.Button67.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button67.ForeColor = System.Drawing.Color.Black
        Me.Button67.Location = New System.Drawing.Point(95, 210)
        Me.Button67.Name = "Button67"
        Me.Button67.Size = New System.Drawing.Size(25, 27)
        Me.Button67.TabIndex = 327
        Me.Button67.Text = "L"
        Me.Button67.UseVisualStyleBackColor = True
        '
        'Button68
        '
        Me.Button68.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button68.ForeColor = System.Drawing.Color.Black
        Me.Button68.Location = New System.Drawing.Point(65, 210)
        Me.Button68.Name = "Button68"
        Me.Button68.Size = New System.Drawing.Size(25, 27)
        Me.Button68.TabIndex = 326
        Me.Button68.Text = "l"
        Me.Button68.UseVisualStyleBackColor = True
        '
        'Button69
        '
        Me.Button69.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button69.ForeColor = System.Drawing.Color.Black
        Me.Button69.Location = New System.Drawing.Point(36, 210)
        Me.Button69.Name = "Button69"
        Me.Button69.Size = New System.Drawing.Size(25, 27)
        Me.Button69.TabIndex = 325
        Me.Button69.Text = """"
        Me.Button69.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(9, 210)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 27)
        Me.Button3.TabIndex = 324
        Me.Button3.Text = """k"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button51
        '
        Me.Button51.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.Black
        Me.Button51.Location = New System.Drawing.Point(270, 179)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(25, 27)
        Me.Button51.TabIndex = 323
        Me.Button51.Text = "'"
        Me.Button51.UseVisualStyleBackColor = True
        '
        'Button52
        '
        Me.Button52.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button52.ForeColor = System.Drawing.Color.Black
        Me.Button52.Location = New System.Drawing.Point(240, 179)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(27, 27)
        Me.Button52.TabIndex = 322
        Me.Button52.Text = "'k"
        Me.Button52.UseVisualStyleBackColor = True
        '
        'Button53
        '
        Me.Button53.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button53.ForeColor = System.Drawing.Color.Black
        Me.Button53.Location = New System.Drawing.Point(211, 179)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(25, 27)
        Me.Button53.TabIndex = 321
        Me.Button53.Text = "O"
        Me.Button53.UseVisualStyleBackColor = True
        '
        'Button54
        '
        Me.Button54.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button54.ForeColor = System.Drawing.Color.Black
        Me.Button54.Location = New System.Drawing.Point(181, 179)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(25, 27)
        Me.Button54.TabIndex = 320
        Me.Button54.Text = "o"
        Me.Button54.UseVisualStyleBackColor = True
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button55.ForeColor = System.Drawing.Color.Black
        Me.Button55.Location = New System.Drawing.Point(151, 179)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(25, 27)
        Me.Button55.TabIndex = 319
        Me.Button55.Text = "Y"
        Me.Button55.UseVisualStyleBackColor = True
        '
        'Button56
        '
        Me.Button56.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button56.ForeColor = System.Drawing.Color.Black
        Me.Button56.Location = New System.Drawing.Point(123, 179)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(25, 27)
        Me.Button56.TabIndex = 318
        Me.Button56.Text = "y"
        Me.Button56.UseVisualStyleBackColor = True
        '
        'Button57
        '
        Me.Button57.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button57.ForeColor = System.Drawing.Color.Black
        Me.Button57.Location = New System.Drawing.Point(94, 179)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(25, 27)
        Me.Button57.TabIndex = 317
        Me.Button57.Text = ":"
        Me.Button57.UseVisualStyleBackColor = True
        '
        'Button58
        '
        Me.Button58.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button58.ForeColor = System.Drawing.Color.Black
        Me.Button58.Location = New System.Drawing.Point(64, 179)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(25, 27)
        Me.Button58.TabIndex = 316
        Me.Button58.Text = "j"
        Me.Button58.UseVisualStyleBackColor = True
        '
        'Button59
        '
        Me.Button59.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button59.ForeColor = System.Drawing.Color.Black
        Me.Button59.Location = New System.Drawing.Point(35, 179)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(25, 27)
        Me.Button59.TabIndex = 315
        Me.Button59.Text = "¸"
        Me.Button59.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(8, 179)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(25, 27)
        Me.Button4.TabIndex = 314
        Me.Button4.Text = ";"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button41
        '
        Me.Button41.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.Black
        Me.Button41.Location = New System.Drawing.Point(270, 148)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(25, 27)
        Me.Button41.TabIndex = 313
        Me.Button41.Text = "E"
        Me.Button41.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.Black
        Me.Button42.Location = New System.Drawing.Point(240, 148)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(25, 27)
        Me.Button42.TabIndex = 312
        Me.Button42.Text = "e"
        Me.Button42.UseVisualStyleBackColor = True
        '
        'Button43
        '
        Me.Button43.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.Black
        Me.Button43.Location = New System.Drawing.Point(211, 148)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(25, 27)
        Me.Button43.TabIndex = 311
        Me.Button43.Text = "H"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button44
        '
        Me.Button44.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.Black
        Me.Button44.Location = New System.Drawing.Point(181, 148)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(25, 27)
        Me.Button44.TabIndex = 310
        Me.Button44.Text = "Hk"
        Me.Button44.UseVisualStyleBackColor = True
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.Black
        Me.Button45.Location = New System.Drawing.Point(151, 148)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(25, 27)
        Me.Button45.TabIndex = 309
        Me.Button45.Text = "C"
        Me.Button45.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.Black
        Me.Button46.Location = New System.Drawing.Point(123, 148)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(25, 27)
        Me.Button46.TabIndex = 308
        Me.Button46.Text = "c"
        Me.Button46.UseVisualStyleBackColor = True
        '
        'Button47
        '
        Me.Button47.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.Black
        Me.Button47.Location = New System.Drawing.Point(94, 148)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(25, 27)
        Me.Button47.TabIndex = 307
        Me.Button47.Text = "J"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'Button48
        '
        Me.Button48.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.Black
        Me.Button48.Location = New System.Drawing.Point(64, 148)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(25, 27)
        Me.Button48.TabIndex = 306
        Me.Button48.Text = "Q"
        Me.Button48.UseVisualStyleBackColor = True
        '
        'Button49
        '
        Me.Button49.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.Black
        Me.Button49.Location = New System.Drawing.Point(35, 148)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(25, 27)
        Me.Button49.TabIndex = 305
        Me.Button49.Text = "I"
        Me.Button49.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(8, 148)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(25, 27)
        Me.Button5.TabIndex = 304
        Me.Button5.Text = "i"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.Location = New System.Drawing.Point(270, 117)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(25, 27)
        Me.Button31.TabIndex = 303
        Me.Button31.Text = "U"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.Black
        Me.Button32.Location = New System.Drawing.Point(240, 117)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(25, 27)
        Me.Button32.TabIndex = 302
        Me.Button32.Text = "u"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.Black
        Me.Button33.Location = New System.Drawing.Point(211, 117)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(25, 27)
        Me.Button33.TabIndex = 301
        Me.Button33.Text = "/"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.Black
        Me.Button34.Location = New System.Drawing.Point(181, 117)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(26, 27)
        Me.Button34.TabIndex = 300
        Me.Button34.Text = "/k"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.Black
        Me.Button35.Location = New System.Drawing.Point(151, 117)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(25, 27)
        Me.Button35.TabIndex = 299
        Me.Button35.Text = "}"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button36
        '
        Me.Button36.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.Black
        Me.Button36.Location = New System.Drawing.Point(123, 117)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(25, 27)
        Me.Button36.TabIndex = 298
        Me.Button36.Text = "n"
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button37
        '
        Me.Button37.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.Black
        Me.Button37.Location = New System.Drawing.Point(94, 117)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(25, 27)
        Me.Button37.TabIndex = 297
        Me.Button37.Text = "F"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.Black
        Me.Button38.Location = New System.Drawing.Point(64, 117)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(27, 27)
        Me.Button38.TabIndex = 296
        Me.Button38.Text = "Fk"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button39
        '
        Me.Button39.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.Black
        Me.Button39.Location = New System.Drawing.Point(35, 117)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(25, 27)
        Me.Button39.TabIndex = 295
        Me.Button39.Text = "R"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Black
        Me.Button6.Location = New System.Drawing.Point(8, 117)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(25, 27)
        Me.Button6.TabIndex = 294
        Me.Button6.Text = "r"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.Location = New System.Drawing.Point(270, 86)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(25, 27)
        Me.Button21.TabIndex = 293
        Me.Button21.Text = ")"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.Black
        Me.Button22.Location = New System.Drawing.Point(240, 86)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(25, 27)
        Me.Button22.TabIndex = 292
        Me.Button22.Text = "."
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Black
        Me.Button23.Location = New System.Drawing.Point(211, 86)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(26, 27)
        Me.Button23.TabIndex = 291
        Me.Button23.Text = ".k"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Black
        Me.Button24.Location = New System.Drawing.Point(181, 86)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(25, 27)
        Me.Button24.TabIndex = 290
        Me.Button24.Text = "<"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.Black
        Me.Button25.Location = New System.Drawing.Point(151, 86)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(25, 27)
        Me.Button25.TabIndex = 289
        Me.Button25.Text = "ï"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.Black
        Me.Button26.Location = New System.Drawing.Point(123, 86)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(25, 27)
        Me.Button26.TabIndex = 288
        Me.Button26.Text = "M"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.Location = New System.Drawing.Point(94, 86)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(25, 27)
        Me.Button27.TabIndex = 287
        Me.Button27.Text = "ë"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.Location = New System.Drawing.Point(64, 86)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(25, 27)
        Me.Button28.TabIndex = 286
        Me.Button28.Text = "B"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(35, 86)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(25, 27)
        Me.Button29.TabIndex = 285
        Me.Button29.Text = "ê"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Black
        Me.Button7.Location = New System.Drawing.Point(8, 86)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(25, 27)
        Me.Button7.TabIndex = 284
        Me.Button7.Text = "V"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(270, 55)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(25, 27)
        Me.Button11.TabIndex = 283
        Me.Button11.Text = "Ñ"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(240, 55)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(25, 27)
        Me.Button12.TabIndex = 282
        Me.Button12.Text = "Ø"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(211, 55)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(25, 27)
        Me.Button13.TabIndex = 281
        Me.Button13.Text = "´"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(181, 55)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(25, 27)
        Me.Button14.TabIndex = 280
        Me.Button14.Text = "÷"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(151, 55)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(25, 27)
        Me.Button15.TabIndex = 279
        Me.Button15.Text = "Ök"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Location = New System.Drawing.Point(123, 55)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(25, 27)
        Me.Button16.TabIndex = 278
        Me.Button16.Text = "T"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Location = New System.Drawing.Point(94, 55)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(25, 27)
        Me.Button17.TabIndex = 277
        Me.Button17.Text = "t"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Black
        Me.Button18.Location = New System.Drawing.Point(64, 55)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(25, 27)
        Me.Button18.TabIndex = 276
        Me.Button18.Text = "N"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Location = New System.Drawing.Point(35, 55)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(25, 27)
        Me.Button19.TabIndex = 275
        Me.Button19.Text = "P"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(8, 55)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(25, 27)
        Me.Button8.TabIndex = 274
        Me.Button8.Text = "p"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Black
        Me.Button9.Location = New System.Drawing.Point(270, 25)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(25, 27)
        Me.Button9.TabIndex = 273
        Me.Button9.Text = "ì"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Black
        Me.Button10.Location = New System.Drawing.Point(240, 25)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(25, 27)
        Me.Button10.TabIndex = 272
        Me.Button10.Text = "³"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button91
        '
        Me.Button91.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button91.ForeColor = System.Drawing.Color.Black
        Me.Button91.Location = New System.Drawing.Point(211, 25)
        Me.Button91.Name = "Button91"
        Me.Button91.Size = New System.Drawing.Size(25, 27)
        Me.Button91.TabIndex = 271
        Me.Button91.Text = "?"
        Me.Button91.UseVisualStyleBackColor = True
        '
        'Button94
        '
        Me.Button94.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button94.ForeColor = System.Drawing.Color.Black
        Me.Button94.Location = New System.Drawing.Point(181, 25)
        Me.Button94.Name = "Button94"
        Me.Button94.Size = New System.Drawing.Size(26, 27)
        Me.Button94.TabIndex = 270
        Me.Button94.Text = "?k"
        Me.Button94.UseVisualStyleBackColor = True
        '
        'Button95
        '
        Me.Button95.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button95.ForeColor = System.Drawing.Color.Black
        Me.Button95.Location = New System.Drawing.Point(151, 25)
        Me.Button95.Name = "Button95"
        Me.Button95.Size = New System.Drawing.Size(25, 27)
        Me.Button95.TabIndex = 269
        Me.Button95.Text = "X"
        Me.Button95.UseVisualStyleBackColor = True
        '
        'Button96
        '
        Me.Button96.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button96.ForeColor = System.Drawing.Color.Black
        Me.Button96.Location = New System.Drawing.Point(123, 25)
        Me.Button96.Name = "Button96"
        Me.Button96.Size = New System.Drawing.Size(25, 27)
        Me.Button96.TabIndex = 268
        Me.Button96.Text = "x"
        Me.Button96.UseVisualStyleBackColor = True
        '
        'Button97
        '
        Me.Button97.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button97.ForeColor = System.Drawing.Color.Black
        Me.Button97.Location = New System.Drawing.Point(94, 25)
        Me.Button97.Name = "Button97"
        Me.Button97.Size = New System.Drawing.Size(25, 27)
        Me.Button97.TabIndex = 267
        Me.Button97.Text = "["
        Me.Button97.UseVisualStyleBackColor = True
        '
        'Button98
        '
        Me.Button98.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button98.ForeColor = System.Drawing.Color.Black
        Me.Button98.Location = New System.Drawing.Point(64, 25)
        Me.Button98.Name = "Button98"
        Me.Button98.Size = New System.Drawing.Size(28, 27)
        Me.Button98.TabIndex = 266
        Me.Button98.Text = "[k"
        Me.Button98.UseVisualStyleBackColor = True
        '
        'Button99
        '
        Me.Button99.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button99.ForeColor = System.Drawing.Color.Black
        Me.Button99.Location = New System.Drawing.Point(35, 25)
        Me.Button99.Name = "Button99"
        Me.Button99.Size = New System.Drawing.Size(25, 27)
        Me.Button99.TabIndex = 265
        Me.Button99.Text = "D"
        Me.Button99.UseVisualStyleBackColor = True
        '
        'Button92
        '
        Me.Button92.Font = New System.Drawing.Font("Kruti Dev 010", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button92.ForeColor = System.Drawing.Color.Black
        Me.Button92.Location = New System.Drawing.Point(8, 25)
        Me.Button92.Name = "Button92"
        Me.Button92.Size = New System.Drawing.Size(25, 27)
        Me.Button92.TabIndex = 264
        Me.Button92.Text = "d"
        Me.Button92.UseVisualStyleBackColor = True
        '
        'Button90
        '
        Me.Button90.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button90.Font = New System.Drawing.Font("Kruti Dev 010", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button90.Location = New System.Drawing.Point(-39, 319)
        Me.Button90.Name = "Button90"
        Me.Button90.Size = New System.Drawing.Size(28, 31)
        Me.Button90.TabIndex = 263
        Me.Button90.Text = "_"
        Me.Button90.UseVisualStyleBackColor = True
        '
        'Button80
        '
        Me.Button80.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button80.Font = New System.Drawing.Font("Kruti Dev 010", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.Location = New System.Drawing.Point(-39, 282)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(28, 31)
        Me.Button80.TabIndex = 253
        Me.Button80.Text = "v"
        Me.Button80.UseVisualStyleBackColor = True
        '
        'Button70
        '
        Me.Button70.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button70.Font = New System.Drawing.Font("Kruti Dev 010", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button70.Location = New System.Drawing.Point(-39, 245)
        Me.Button70.Name = "Button70"
        Me.Button70.Size = New System.Drawing.Size(28, 31)
        Me.Button70.TabIndex = 243
        Me.Button70.Text = """k"
        Me.Button70.UseVisualStyleBackColor = True
        '
        'Button60
        '
        Me.Button60.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button60.Font = New System.Drawing.Font("Kruti Dev 010", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button60.Location = New System.Drawing.Point(-39, 208)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(28, 31)
        Me.Button60.TabIndex = 233
        Me.Button60.Text = ";"
        Me.Button60.UseVisualStyleBackColor = True
        '
        'Button50
        '
        Me.Button50.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button50.Font = New System.Drawing.Font("Kruti Dev 010", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button50.Location = New System.Drawing.Point(-39, 171)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(28, 31)
        Me.Button50.TabIndex = 223
        Me.Button50.Text = "i"
        Me.Button50.UseVisualStyleBackColor = True
        '
        'Button40
        '
        Me.Button40.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button40.Font = New System.Drawing.Font("Kruti Dev 010", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.Location = New System.Drawing.Point(-39, 134)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(28, 31)
        Me.Button40.TabIndex = 213
        Me.Button40.Text = "r"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button30.Font = New System.Drawing.Font("Kruti Dev 010", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.Location = New System.Drawing.Point(-39, 97)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(28, 31)
        Me.Button30.TabIndex = 203
        Me.Button30.Text = "V"
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button20.Font = New System.Drawing.Font("Kruti Dev 010", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(-39, 60)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(28, 31)
        Me.Button20.TabIndex = 193
        Me.Button20.Text = "p"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button100
        '
        Me.Button100.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button100.Font = New System.Drawing.Font("Kruti Dev 010", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button100.Location = New System.Drawing.Point(-39, 23)
        Me.Button100.Name = "Button100"
        Me.Button100.Size = New System.Drawing.Size(28, 31)
        Me.Button100.TabIndex = 183
        Me.Button100.Text = "d"
        Me.Button100.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.keyboard
        Me.PictureBox1.Location = New System.Drawing.Point(745, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(27, 18)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.AddNewToolStripMenuItem, Me.ShowAllLIstToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.EditToolStripMenuItem.Image = My.Resources.Resources.edit_diff
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.hand
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(214, 22)
        Me.ToolStripMenuItem1.Text = "Go To"
        '
        'AddNewToolStripMenuItem
        '
        Me.AddNewToolStripMenuItem.Image = My.Resources.Resources.add
        Me.AddNewToolStripMenuItem.Name = "AddNewToolStripMenuItem"
        Me.AddNewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.AddNewToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.AddNewToolStripMenuItem.Text = "Add New/Modify "
        '
        'ShowAllLIstToolStripMenuItem
        '
        Me.ShowAllLIstToolStripMenuItem.Image = My.Resources.Resources.attributes_display
        Me.ShowAllLIstToolStripMenuItem.Name = "ShowAllLIstToolStripMenuItem"
        Me.ShowAllLIstToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.ShowAllLIstToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ShowAllLIstToolStripMenuItem.Text = "Show All LIst"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.cancel
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HindiKeybordToolStripMenuItem})
        Me.ToolStripMenuItem3.Image = My.Resources.Resources.support
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(60, 20)
        Me.ToolStripMenuItem3.Text = "View"
        '
        'HindiKeybordToolStripMenuItem
        '
        Me.HindiKeybordToolStripMenuItem.Image = My.Resources.Resources.keyboard
        Me.HindiKeybordToolStripMenuItem.Name = "HindiKeybordToolStripMenuItem"
        Me.HindiKeybordToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.K), System.Windows.Forms.Keys)
        Me.HindiKeybordToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.HindiKeybordToolStripMenuItem.Text = "Hindi Keyboard"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.UpdateToolStripMenuItem, Me.ThemeColorToolStripMenuItem, Me.AboutMeToolStripMenuItem, Me.ShortCutKeyToolStripMenuItem})
        Me.HelpToolStripMenuItem.Image = My.Resources.Resources.help
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = My.Resources.Resources.help
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(184, 22)
        Me.ToolStripMenuItem2.Text = "Help"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Image = My.Resources.Resources.update
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'ThemeColorToolStripMenuItem
        '
        Me.ThemeColorToolStripMenuItem.Image = My.Resources.Resources.backpack
        Me.ThemeColorToolStripMenuItem.Name = "ThemeColorToolStripMenuItem"
        Me.ThemeColorToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.ThemeColorToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ThemeColorToolStripMenuItem.Text = "Theme Color"
        '
        'AboutMeToolStripMenuItem
        '
        Me.AboutMeToolStripMenuItem.Image = My.Resources.Resources.administrator
        Me.AboutMeToolStripMenuItem.Name = "AboutMeToolStripMenuItem"
        Me.AboutMeToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.AboutMeToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AboutMeToolStripMenuItem.Text = "About Me"
        '
        'ShortCutKeyToolStripMenuItem
        '
        Me.ShortCutKeyToolStripMenuItem.Image = My.Resources.Resources.usb_3
        Me.ShortCutKeyToolStripMenuItem.Name = "ShortCutKeyToolStripMenuItem"
        Me.ShortCutKeyToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ShortCutKeyToolStripMenuItem.Text = "Short Cut Key"
        '
        'CToolStripMenuItem
        '
        Me.CToolStripMenuItem.Image = My.Resources.Resources.sound
        Me.CToolStripMenuItem.Name = "CToolStripMenuItem"
        Me.CToolStripMenuItem.Size = New System.Drawing.Size(28, 20)
        '
        'SpeakSettingToolStripMenuItem
        '
        Me.SpeakSettingToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox1})
        Me.SpeakSettingToolStripMenuItem.Image = My.Resources.Resources.sound_add
        Me.SpeakSettingToolStripMenuItem.Name = "SpeakSettingToolStripMenuItem"
        Me.SpeakSettingToolStripMenuItem.Size = New System.Drawing.Size(106, 20)
        Me.SpeakSettingToolStripMenuItem.Text = "Speak Setting"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(121, 23)
        Me.ToolStripComboBox1.Text = "-1"
        '
        'Aboutme1
        '
        Me.Aboutme1.BackColor = System.Drawing.Color.Transparent
        Me.Aboutme1.Location = New System.Drawing.Point(162, 81)
        Me.Aboutme1.Name = "Aboutme1"
        Me.Aboutme1.Size = New System.Drawing.Size(542, 224)
        Me.Aboutme1.TabIndex = 358
        '
        'Addnew1
        '
        Me.Addnew1.BackColor = System.Drawing.Color.Transparent
        Me.Addnew1.Location = New System.Drawing.Point(1, 26)
        Me.Addnew1.Name = "Addnew1"
        Me.Addnew1.Size = New System.Drawing.Size(783, 386)
        Me.Addnew1.TabIndex = 14
        '
        'Update1
        '
        Me.Update1.Location = New System.Drawing.Point(92, 95)
        Me.Update1.Name = "Update1"
        Me.Update1.Size = New System.Drawing.Size(632, 201)
        Me.Update1.TabIndex = 358
        '
        'Form1d
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LawnGreen
        Me.ClientSize = New System.Drawing.Size(786, 415)
        Me.Controls.Add(Me.Aboutme1)
        Me.Controls.Add(Me.Addnew1)
        Me.Controls.Add(Me.Update1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox4h)
        Me.Controls.Add(Me.TextBox3e)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1d"
        Me.Opacity = 0.9R
        Me.Text = "DDictionary"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3e As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4h As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button81 As System.Windows.Forms.Button
    Friend WithEvents Button82 As System.Windows.Forms.Button
    Friend WithEvents Button83 As System.Windows.Forms.Button
    Friend WithEvents Button84 As System.Windows.Forms.Button
    Friend WithEvents Button85 As System.Windows.Forms.Button
    Friend WithEvents Button86 As System.Windows.Forms.Button
    Friend WithEvents Button87 As System.Windows.Forms.Button
    Friend WithEvents Button88 As System.Windows.Forms.Button
    Friend WithEvents Button89 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents Button72 As System.Windows.Forms.Button
    Friend WithEvents Button73 As System.Windows.Forms.Button
    Friend WithEvents Button74 As System.Windows.Forms.Button
    Friend WithEvents Button75 As System.Windows.Forms.Button
    Friend WithEvents Button76 As System.Windows.Forms.Button
    Friend WithEvents Button77 As System.Windows.Forms.Button
    Friend WithEvents Button78 As System.Windows.Forms.Button
    Friend WithEvents Button79 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button61 As System.Windows.Forms.Button
    Friend WithEvents Button62 As System.Windows.Forms.Button
    Friend WithEvents Button63 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button65 As System.Windows.Forms.Button
    Friend WithEvents Button66 As System.Windows.Forms.Button
    Friend WithEvents Button67 As System.Windows.Forms.Button
    Friend WithEvents Button68 As System.Windows.Forms.Button
    Friend WithEvents Button69 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button51 As System.Windows.Forms.Button
    Friend WithEvents Button52 As System.Windows.Forms.Button
    Friend WithEvents Button53 As System.Windows.Forms.Button
    Friend WithEvents Button54 As System.Windows.Forms.Button
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents Button56 As System.Windows.Forms.Button
    Friend WithEvents Button57 As System.Windows.Forms.Button
    Friend WithEvents Button58 As System.Windows.Forms.Button
    Friend WithEvents Button59 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents Button49 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents Button36 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button90 As System.Windows.Forms.Button
    Friend WithEvents Button80 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button60 As System.Windows.Forms.Button
    Friend WithEvents Button50 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button100 As System.Windows.Forms.Button
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowAllLIstToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThemeColorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
