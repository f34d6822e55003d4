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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ANGGIM = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HISGIM = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PRZGIM = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MATGIM = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.POLGIM = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ocena4 = New System.Windows.Forms.NumericUpDown()
        Me.ocena3 = New System.Windows.Forms.NumericUpDown()
        Me.ocena2 = New System.Windows.Forms.NumericUpDown()
        Me.pasek = New System.Windows.Forms.CheckBox()
        Me.ocena1 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.szczegolne = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.wynik = New System.Windows.Forms.Label()
        Me.licz = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WyczyśćToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.LiczToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZakończToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WynikiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.PokażToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.WyczyśćOstatniWynikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ANGGIM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HISGIM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRZGIM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MATGIM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.POLGIM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ocena4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ocena3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ocena2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ocena1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.szczegolne, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ANGGIM)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.HISGIM)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.PRZGIM)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.MATGIM)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.POLGIM)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(188, 170)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Egzamin Gimnazjalny - procenty"
        '
        'ANGGIM
        '
        Me.ANGGIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ANGGIM.Location = New System.Drawing.Point(109, 128)
        Me.ANGGIM.Name = "ANGGIM"
        Me.ANGGIM.Size = New System.Drawing.Size(69, 21)
        Me.ANGGIM.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Język obcy"
        '
        'HISGIM
        '
        Me.HISGIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.HISGIM.Location = New System.Drawing.Point(109, 104)
        Me.HISGIM.Name = "HISGIM"
        Me.HISGIM.Size = New System.Drawing.Size(69, 21)
        Me.HISGIM.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Historia i WOS"
        '
        'PRZGIM
        '
        Me.PRZGIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PRZGIM.Location = New System.Drawing.Point(109, 79)
        Me.PRZGIM.Name = "PRZGIM"
        Me.PRZGIM.Size = New System.Drawing.Size(69, 21)
        Me.PRZGIM.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Przyroda"
        '
        'MATGIM
        '
        Me.MATGIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.MATGIM.Location = New System.Drawing.Point(109, 54)
        Me.MATGIM.Name = "MATGIM"
        Me.MATGIM.Size = New System.Drawing.Size(69, 21)
        Me.MATGIM.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Matematyka"
        '
        'POLGIM
        '
        Me.POLGIM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.POLGIM.Location = New System.Drawing.Point(109, 28)
        Me.POLGIM.Name = "POLGIM"
        Me.POLGIM.Size = New System.Drawing.Size(69, 21)
        Me.POLGIM.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Język polski"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.ComboBox2)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.ocena4)
        Me.GroupBox2.Controls.Add(Me.ocena3)
        Me.GroupBox2.Controls.Add(Me.ocena2)
        Me.GroupBox2.Controls.Add(Me.pasek)
        Me.GroupBox2.Controls.Add(Me.ocena1)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(206, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(188, 170)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Oceny"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Angielski", "Biologia", "Chemia", "Fizyka", "Geografia", "Historia", "Język obcy", "Matematyka", "WOS", "Przedmiot"})
        Me.ComboBox3.Location = New System.Drawing.Point(6, 110)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox3.TabIndex = 15
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"Angielski", "Biologia", "Chemia", "Fizyka", "Geografia", "Historia", "Język obcy", "Matematyka", "WOS", "Przedmiot"})
        Me.ComboBox2.Location = New System.Drawing.Point(6, 83)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox2.TabIndex = 15
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Angielski", "Biologia", "Chemia", "Fizyka", "Geografia", "Historia", "Język obcy", "Matematyka", "WOS", "Przedmiot"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 56)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(90, 21)
        Me.ComboBox1.TabIndex = 14
        '
        'ocena4
        '
        Me.ocena4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ocena4.Location = New System.Drawing.Point(109, 109)
        Me.ocena4.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.ocena4.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ocena4.Name = "ocena4"
        Me.ocena4.Size = New System.Drawing.Size(69, 21)
        Me.ocena4.TabIndex = 11
        Me.ocena4.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ocena3
        '
        Me.ocena3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ocena3.Location = New System.Drawing.Point(109, 82)
        Me.ocena3.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.ocena3.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ocena3.Name = "ocena3"
        Me.ocena3.Size = New System.Drawing.Size(69, 21)
        Me.ocena3.TabIndex = 14
        Me.ocena3.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ocena2
        '
        Me.ocena2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ocena2.Location = New System.Drawing.Point(109, 55)
        Me.ocena2.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.ocena2.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ocena2.Name = "ocena2"
        Me.ocena2.Size = New System.Drawing.Size(69, 21)
        Me.ocena2.TabIndex = 13
        Me.ocena2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'pasek
        '
        Me.pasek.AutoSize = True
        Me.pasek.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.pasek.Location = New System.Drawing.Point(6, 142)
        Me.pasek.Name = "pasek"
        Me.pasek.Size = New System.Drawing.Size(180, 19)
        Me.pasek.TabIndex = 11
        Me.pasek.Text = "Świadectwo z wyróżnieniem"
        Me.pasek.UseVisualStyleBackColor = True
        '
        'ocena1
        '
        Me.ocena1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ocena1.Location = New System.Drawing.Point(109, 26)
        Me.ocena1.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.ocena1.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.ocena1.Name = "ocena1"
        Me.ocena1.Size = New System.Drawing.Size(69, 21)
        Me.ocena1.TabIndex = 1
        Me.ocena1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 28)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Język polski"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.szczegolne)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 205)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(153, 51)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Osiągnięcia + Wolontariat"
        '
        'szczegolne
        '
        Me.szczegolne.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.szczegolne.Location = New System.Drawing.Point(9, 18)
        Me.szczegolne.Maximum = New Decimal(New Integer() {21, 0, 0, 0})
        Me.szczegolne.Name = "szczegolne"
        Me.szczegolne.Size = New System.Drawing.Size(120, 29)
        Me.szczegolne.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.wynik)
        Me.GroupBox4.Location = New System.Drawing.Point(171, 205)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(132, 51)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Wynik końcowy"
        '
        'wynik
        '
        Me.wynik.AutoSize = True
        Me.wynik.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.wynik.Location = New System.Drawing.Point(29, 17)
        Me.wynik.Name = "wynik"
        Me.wynik.Size = New System.Drawing.Size(30, 31)
        Me.wynik.TabIndex = 0
        Me.wynik.Text = "0"
        '
        'licz
        '
        Me.licz.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.licz.Location = New System.Drawing.Point(309, 213)
        Me.licz.Name = "licz"
        Me.licz.Size = New System.Drawing.Size(85, 39)
        Me.licz.TabIndex = 13
        Me.licz.Text = "Licz"
        Me.licz.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(14, 260)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(379, 15)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Created by Jan Nowak © 2017 Visit my website: http://jnowak.example/"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramToolStripMenuItem, Me.WynikiToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(406, 24)
        Me.MenuStrip1.TabIndex = 15
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ProgramToolStripMenuItem
        '
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WyczyśćToolStripMenuItem, Me.ToolStripMenuItem1, Me.LiczToolStripMenuItem, Me.ToolStripMenuItem2, Me.ZakończToolStripMenuItem})
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.ProgramToolStripMenuItem.Text = "Program"
        '
        'WyczyśćToolStripMenuItem
        '
        Me.WyczyśćToolStripMenuItem.Name = "WyczyśćToolStripMenuItem"
        Me.WyczyśćToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.WyczyśćToolStripMenuItem.Text = "Wyczyść"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(116, 6)
        '
        'LiczToolStripMenuItem
        '
        Me.LiczToolStripMenuItem.Name = "LiczToolStripMenuItem"
        Me.LiczToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.LiczToolStripMenuItem.Text = "Licz"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(116, 6)
        '
        'ZakończToolStripMenuItem
        '
        Me.ZakończToolStripMenuItem.Name = "ZakończToolStripMenuItem"
        Me.ZakończToolStripMenuItem.Size = New System.Drawing.Size(119, 22)
        Me.ZakończToolStripMenuItem.Text = "Zakończ"
        '
        'WynikiToolStripMenuItem
        '
        Me.WynikiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem, Me.ToolStripMenuItem3, Me.PokażToolStripMenuItem, Me.ToolStripMenuItem4, Me.WyczyśćOstatniWynikToolStripMenuItem})
        Me.WynikiToolStripMenuItem.Name = "WynikiToolStripMenuItem"
        Me.WynikiToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.WynikiToolStripMenuItem.Text = "Wyniki"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.SaveToolStripMenuItem.Text = "Zapisz"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(175, 6)
        '
        'PokażToolStripMenuItem
        '
        Me.PokażToolStripMenuItem.Name = "PokażToolStripMenuItem"
        Me.PokażToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.PokażToolStripMenuItem.Text = "Pokaż ostatni wynik"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(175, 6)
        '
        'WyczyśćOstatniWynikToolStripMenuItem
        '
        Me.WyczyśćOstatniWynikToolStripMenuItem.Name = "WyczyśćOstatniWynikToolStripMenuItem"
        Me.WyczyśćOstatniWynikToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.WyczyśćOstatniWynikToolStripMenuItem.Text = "Usuń ostatni wynik"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 276)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.licz)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalkulator punktów do liceum"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ANGGIM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HISGIM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PRZGIM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MATGIM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.POLGIM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ocena4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ocena3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ocena2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ocena1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.szczegolne, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ANGGIM As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HISGIM As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PRZGIM As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MATGIM As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents POLGIM As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ocena1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pasek As System.Windows.Forms.CheckBox
    Friend WithEvents ocena4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ocena3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ocena2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents szczegolne As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents wynik As System.Windows.Forms.Label
    Friend WithEvents licz As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WyczyśćToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LiczToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ZakończToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WynikiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PokażToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WyczyśćOstatniWynikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
