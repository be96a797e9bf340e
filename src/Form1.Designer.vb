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
        Me.txtTopThousands = New System.Windows.Forms.TextBox()
        Me.txtTopHundreds = New System.Windows.Forms.TextBox()
        Me.txtTopTens = New System.Windows.Forms.TextBox()
        Me.txtTopUnits = New System.Windows.Forms.TextBox()
        Me.txtSideThousands = New System.Windows.Forms.TextBox()
        Me.txtSideHundreds = New System.Windows.Forms.TextBox()
        Me.txtSideTens = New System.Windows.Forms.TextBox()
        Me.txtSideUnits = New System.Windows.Forms.TextBox()
        Me.txtTopNumber = New System.Windows.Forms.TextBox()
        Me.txtSideNumber = New System.Windows.Forms.TextBox()
        Me.txt1000x1000 = New System.Windows.Forms.TextBox()
        Me.txt100x1000 = New System.Windows.Forms.TextBox()
        Me.txt10x1000 = New System.Windows.Forms.TextBox()
        Me.txt1x1000 = New System.Windows.Forms.TextBox()
        Me.txt1000x100 = New System.Windows.Forms.TextBox()
        Me.txt100x100 = New System.Windows.Forms.TextBox()
        Me.txt10x100 = New System.Windows.Forms.TextBox()
        Me.txt1x100 = New System.Windows.Forms.TextBox()
        Me.txt1000x10 = New System.Windows.Forms.TextBox()
        Me.txt100x10 = New System.Windows.Forms.TextBox()
        Me.txt10x10 = New System.Windows.Forms.TextBox()
        Me.txt1x10 = New System.Windows.Forms.TextBox()
        Me.txt1000x1 = New System.Windows.Forms.TextBox()
        Me.txt100x1 = New System.Windows.Forms.TextBox()
        Me.txt10x1 = New System.Windows.Forms.TextBox()
        Me.txt1x1 = New System.Windows.Forms.TextBox()
        Me.btnResetAllBoxes = New System.Windows.Forms.Button()
        Me.btnSetValues = New System.Windows.Forms.Button()
        Me.btnCalculate = New System.Windows.Forms.Button()
        Me.txtGrandTotal = New System.Windows.Forms.TextBox()
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnTidyUpAnswer = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtTopThousands
        '
        Me.txtTopThousands.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTopThousands.Location = New System.Drawing.Point(129, 110)
        Me.txtTopThousands.MaxLength = 1
        Me.txtTopThousands.Name = "txtTopThousands"
        Me.txtTopThousands.Size = New System.Drawing.Size(75, 20)
        Me.txtTopThousands.TabIndex = 0
        Me.txtTopThousands.Text = "0"
        Me.txtTopThousands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTopHundreds
        '
        Me.txtTopHundreds.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTopHundreds.Location = New System.Drawing.Point(210, 110)
        Me.txtTopHundreds.MaxLength = 1
        Me.txtTopHundreds.Name = "txtTopHundreds"
        Me.txtTopHundreds.Size = New System.Drawing.Size(75, 20)
        Me.txtTopHundreds.TabIndex = 1
        Me.txtTopHundreds.Text = "0"
        Me.txtTopHundreds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTopTens
        '
        Me.txtTopTens.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTopTens.Location = New System.Drawing.Point(291, 110)
        Me.txtTopTens.MaxLength = 1
        Me.txtTopTens.Name = "txtTopTens"
        Me.txtTopTens.Size = New System.Drawing.Size(75, 20)
        Me.txtTopTens.TabIndex = 2
        Me.txtTopTens.Text = "0"
        Me.txtTopTens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTopUnits
        '
        Me.txtTopUnits.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTopUnits.Location = New System.Drawing.Point(372, 110)
        Me.txtTopUnits.MaxLength = 1
        Me.txtTopUnits.Name = "txtTopUnits"
        Me.txtTopUnits.Size = New System.Drawing.Size(75, 20)
        Me.txtTopUnits.TabIndex = 3
        Me.txtTopUnits.Text = "0"
        Me.txtTopUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSideThousands
        '
        Me.txtSideThousands.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSideThousands.Location = New System.Drawing.Point(74, 136)
        Me.txtSideThousands.MaxLength = 1
        Me.txtSideThousands.Name = "txtSideThousands"
        Me.txtSideThousands.Size = New System.Drawing.Size(49, 20)
        Me.txtSideThousands.TabIndex = 4
        Me.txtSideThousands.Text = "0"
        Me.txtSideThousands.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSideHundreds
        '
        Me.txtSideHundreds.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSideHundreds.Location = New System.Drawing.Point(74, 162)
        Me.txtSideHundreds.MaxLength = 1
        Me.txtSideHundreds.Name = "txtSideHundreds"
        Me.txtSideHundreds.Size = New System.Drawing.Size(49, 20)
        Me.txtSideHundreds.TabIndex = 5
        Me.txtSideHundreds.Text = "0"
        Me.txtSideHundreds.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSideTens
        '
        Me.txtSideTens.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSideTens.Location = New System.Drawing.Point(74, 188)
        Me.txtSideTens.MaxLength = 1
        Me.txtSideTens.Name = "txtSideTens"
        Me.txtSideTens.Size = New System.Drawing.Size(49, 20)
        Me.txtSideTens.TabIndex = 6
        Me.txtSideTens.Text = "0"
        Me.txtSideTens.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSideUnits
        '
        Me.txtSideUnits.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSideUnits.Location = New System.Drawing.Point(74, 214)
        Me.txtSideUnits.MaxLength = 1
        Me.txtSideUnits.Name = "txtSideUnits"
        Me.txtSideUnits.Size = New System.Drawing.Size(49, 20)
        Me.txtSideUnits.TabIndex = 7
        Me.txtSideUnits.Text = "0"
        Me.txtSideUnits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTopNumber
        '
        Me.txtTopNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTopNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTopNumber.ForeColor = System.Drawing.Color.DarkGreen
        Me.txtTopNumber.Location = New System.Drawing.Point(291, 69)
        Me.txtTopNumber.Name = "txtTopNumber"
        Me.txtTopNumber.Size = New System.Drawing.Size(156, 20)
        Me.txtTopNumber.TabIndex = 8
        Me.txtTopNumber.Text = "0"
        Me.txtTopNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSideNumber
        '
        Me.txtSideNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSideNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSideNumber.ForeColor = System.Drawing.Color.DarkGreen
        Me.txtSideNumber.Location = New System.Drawing.Point(129, 69)
        Me.txtSideNumber.Name = "txtSideNumber"
        Me.txtSideNumber.Size = New System.Drawing.Size(156, 20)
        Me.txtSideNumber.TabIndex = 9
        Me.txtSideNumber.Text = "0"
        Me.txtSideNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1000x1000
        '
        Me.txt1000x1000.BackColor = System.Drawing.Color.White
        Me.txt1000x1000.Location = New System.Drawing.Point(129, 136)
        Me.txt1000x1000.Name = "txt1000x1000"
        Me.txt1000x1000.Size = New System.Drawing.Size(75, 20)
        Me.txt1000x1000.TabIndex = 10
        Me.txt1000x1000.Text = "0"
        Me.txt1000x1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt100x1000
        '
        Me.txt100x1000.BackColor = System.Drawing.Color.White
        Me.txt100x1000.Location = New System.Drawing.Point(129, 162)
        Me.txt100x1000.Name = "txt100x1000"
        Me.txt100x1000.Size = New System.Drawing.Size(75, 20)
        Me.txt100x1000.TabIndex = 11
        Me.txt100x1000.Text = "0"
        Me.txt100x1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt10x1000
        '
        Me.txt10x1000.BackColor = System.Drawing.Color.White
        Me.txt10x1000.Location = New System.Drawing.Point(129, 188)
        Me.txt10x1000.Name = "txt10x1000"
        Me.txt10x1000.Size = New System.Drawing.Size(75, 20)
        Me.txt10x1000.TabIndex = 12
        Me.txt10x1000.Text = "0"
        Me.txt10x1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1x1000
        '
        Me.txt1x1000.BackColor = System.Drawing.Color.White
        Me.txt1x1000.Location = New System.Drawing.Point(129, 214)
        Me.txt1x1000.Name = "txt1x1000"
        Me.txt1x1000.Size = New System.Drawing.Size(75, 20)
        Me.txt1x1000.TabIndex = 13
        Me.txt1x1000.Text = "0"
        Me.txt1x1000.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1000x100
        '
        Me.txt1000x100.BackColor = System.Drawing.Color.White
        Me.txt1000x100.Location = New System.Drawing.Point(210, 136)
        Me.txt1000x100.Name = "txt1000x100"
        Me.txt1000x100.Size = New System.Drawing.Size(75, 20)
        Me.txt1000x100.TabIndex = 14
        Me.txt1000x100.Text = "0"
        Me.txt1000x100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt100x100
        '
        Me.txt100x100.BackColor = System.Drawing.Color.White
        Me.txt100x100.Location = New System.Drawing.Point(210, 162)
        Me.txt100x100.Name = "txt100x100"
        Me.txt100x100.Size = New System.Drawing.Size(75, 20)
        Me.txt100x100.TabIndex = 15
        Me.txt100x100.Text = "0"
        Me.txt100x100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt10x100
        '
        Me.txt10x100.BackColor = System.Drawing.Color.White
        Me.txt10x100.Location = New System.Drawing.Point(210, 188)
        Me.txt10x100.Name = "txt10x100"
        Me.txt10x100.Size = New System.Drawing.Size(75, 20)
        Me.txt10x100.TabIndex = 16
        Me.txt10x100.Text = "0"
        Me.txt10x100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1x100
        '
        Me.txt1x100.BackColor = System.Drawing.Color.White
        Me.txt1x100.Location = New System.Drawing.Point(210, 214)
        Me.txt1x100.Name = "txt1x100"
        Me.txt1x100.Size = New System.Drawing.Size(75, 20)
        Me.txt1x100.TabIndex = 17
        Me.txt1x100.Text = "0"
        Me.txt1x100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1000x10
        '
        Me.txt1000x10.BackColor = System.Drawing.Color.White
        Me.txt1000x10.Location = New System.Drawing.Point(291, 136)
        Me.txt1000x10.Name = "txt1000x10"
        Me.txt1000x10.Size = New System.Drawing.Size(75, 20)
        Me.txt1000x10.TabIndex = 18
        Me.txt1000x10.Text = "0"
        Me.txt1000x10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt100x10
        '
        Me.txt100x10.BackColor = System.Drawing.Color.White
        Me.txt100x10.Location = New System.Drawing.Point(291, 162)
        Me.txt100x10.Name = "txt100x10"
        Me.txt100x10.Size = New System.Drawing.Size(75, 20)
        Me.txt100x10.TabIndex = 19
        Me.txt100x10.Text = "0"
        Me.txt100x10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt10x10
        '
        Me.txt10x10.BackColor = System.Drawing.Color.White
        Me.txt10x10.Location = New System.Drawing.Point(291, 188)
        Me.txt10x10.Name = "txt10x10"
        Me.txt10x10.Size = New System.Drawing.Size(75, 20)
        Me.txt10x10.TabIndex = 20
        Me.txt10x10.Text = "0"
        Me.txt10x10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1x10
        '
        Me.txt1x10.BackColor = System.Drawing.Color.White
        Me.txt1x10.Location = New System.Drawing.Point(291, 214)
        Me.txt1x10.Name = "txt1x10"
        Me.txt1x10.Size = New System.Drawing.Size(75, 20)
        Me.txt1x10.TabIndex = 21
        Me.txt1x10.Text = "0"
        Me.txt1x10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1000x1
        '
        Me.txt1000x1.BackColor = System.Drawing.Color.White
        Me.txt1000x1.Location = New System.Drawing.Point(372, 136)
        Me.txt1000x1.Name = "txt1000x1"
        Me.txt1000x1.Size = New System.Drawing.Size(75, 20)
        Me.txt1000x1.TabIndex = 22
        Me.txt1000x1.Text = "0"
        Me.txt1000x1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt100x1
        '
        Me.txt100x1.BackColor = System.Drawing.Color.White
        Me.txt100x1.Location = New System.Drawing.Point(372, 162)
        Me.txt100x1.Name = "txt100x1"
        Me.txt100x1.Size = New System.Drawing.Size(75, 20)
        Me.txt100x1.TabIndex = 23
        Me.txt100x1.Text = "0"
        Me.txt100x1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt10x1
        '
        Me.txt10x1.BackColor = System.Drawing.Color.White
        Me.txt10x1.Location = New System.Drawing.Point(372, 188)
        Me.txt10x1.Name = "txt10x1"
        Me.txt10x1.Size = New System.Drawing.Size(75, 20)
        Me.txt10x1.TabIndex = 24
        Me.txt10x1.Text = "0"
        Me.txt10x1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt1x1
        '
        Me.txt1x1.BackColor = System.Drawing.Color.White
        Me.txt1x1.Location = New System.Drawing.Point(372, 214)
        Me.txt1x1.Name = "txt1x1"
        Me.txt1x1.Size = New System.Drawing.Size(75, 20)
        Me.txt1x1.TabIndex = 25
        Me.txt1x1.Text = "0"
        Me.txt1x1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnResetAllBoxes
        '
        Me.btnResetAllBoxes.Location = New System.Drawing.Point(291, 240)
        Me.btnResetAllBoxes.Name = "btnResetAllBoxes"
        Me.btnResetAllBoxes.Size = New System.Drawing.Size(75, 23)
        Me.btnResetAllBoxes.TabIndex = 26
        Me.btnResetAllBoxes.Text = "Reset"
        Me.btnResetAllBoxes.UseVisualStyleBackColor = True
        '
        'btnSetValues
        '
        Me.btnSetValues.Location = New System.Drawing.Point(49, 240)
        Me.btnSetValues.Name = "btnSetValues"
        Me.btnSetValues.Size = New System.Drawing.Size(75, 23)
        Me.btnSetValues.TabIndex = 27
        Me.btnSetValues.Text = "Set"
        Me.btnSetValues.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Location = New System.Drawing.Point(130, 240)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 28
        Me.btnCalculate.Text = "Go"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'txtGrandTotal
        '
        Me.txtGrandTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGrandTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGrandTotal.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtGrandTotal.Location = New System.Drawing.Point(129, 31)
        Me.txtGrandTotal.Name = "txtGrandTotal"
        Me.txtGrandTotal.Size = New System.Drawing.Size(318, 22)
        Me.txtGrandTotal.TabIndex = 29
        Me.txtGrandTotal.Text = "0"
        Me.txtGrandTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnQuit
        '
        Me.btnQuit.Location = New System.Drawing.Point(372, 240)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(75, 23)
        Me.btnQuit.TabIndex = 30
        Me.btnQuit.Text = "Quit"
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(137, 93)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Thousands"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(223, 93)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Hundreds"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(313, 93)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Tens"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(394, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Units"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "Units"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(37, 191)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 13)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "Tens"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 165)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 36
        Me.Label7.Text = "Hundreds"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 139)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Thousands"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem, Me.QuitToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(459, 24)
        Me.MenuStrip1.TabIndex = 39
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        Me.QuitToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.QuitToolStripMenuItem.Text = "Quit"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(18, 31)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(93, 99)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 40
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'btnTidyUpAnswer
        '
        Me.btnTidyUpAnswer.Location = New System.Drawing.Point(210, 240)
        Me.btnTidyUpAnswer.Name = "btnTidyUpAnswer"
        Me.btnTidyUpAnswer.Size = New System.Drawing.Size(75, 23)
        Me.btnTidyUpAnswer.TabIndex = 41
        Me.btnTidyUpAnswer.Text = "Tidy Up"
        Me.btnTidyUpAnswer.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(459, 272)
        Me.Controls.Add(Me.btnTidyUpAnswer)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.txtGrandTotal)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnSetValues)
        Me.Controls.Add(Me.btnResetAllBoxes)
        Me.Controls.Add(Me.txt1x1)
        Me.Controls.Add(Me.txt10x1)
        Me.Controls.Add(Me.txt100x1)
        Me.Controls.Add(Me.txt1000x1)
        Me.Controls.Add(Me.txt1x10)
        Me.Controls.Add(Me.txt10x10)
        Me.Controls.Add(Me.txt100x10)
        Me.Controls.Add(Me.txt1000x10)
        Me.Controls.Add(Me.txt1x100)
        Me.Controls.Add(Me.txt10x100)
        Me.Controls.Add(Me.txt100x100)
        Me.Controls.Add(Me.txt1000x100)
        Me.Controls.Add(Me.txt1x1000)
        Me.Controls.Add(Me.txt10x1000)
        Me.Controls.Add(Me.txt100x1000)
        Me.Controls.Add(Me.txt1000x1000)
        Me.Controls.Add(Me.txtSideNumber)
        Me.Controls.Add(Me.txtTopNumber)
        Me.Controls.Add(Me.txtSideUnits)
        Me.Controls.Add(Me.txtSideTens)
        Me.Controls.Add(Me.txtSideHundreds)
        Me.Controls.Add(Me.txtSideThousands)
        Me.Controls.Add(Me.txtTopUnits)
        Me.Controls.Add(Me.txtTopTens)
        Me.Controls.Add(Me.txtTopHundreds)
        Me.Controls.Add(Me.txtTopThousands)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "Grid Method for Long Multiplication"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtTopThousands As TextBox
    Friend WithEvents txtTopHundreds As TextBox
    Friend WithEvents txtTopTens As TextBox
    Friend WithEvents txtTopUnits As TextBox
    Friend WithEvents txtSideThousands As TextBox
    Friend WithEvents txtSideHundreds As TextBox
    Friend WithEvents txtSideTens As TextBox
    Friend WithEvents txtSideUnits As TextBox
    Friend WithEvents txtTopNumber As TextBox
    Friend WithEvents txtSideNumber As TextBox
    Friend WithEvents txt1000x1000 As TextBox
    Friend WithEvents txt100x1000 As TextBox
    Friend WithEvents txt10x1000 As TextBox
    Friend WithEvents txt1x1000 As TextBox
    Friend WithEvents txt1000x100 As TextBox
    Friend WithEvents txt100x100 As TextBox
    Friend WithEvents txt10x100 As TextBox
    Friend WithEvents txt1x100 As TextBox
    Friend WithEvents txt1000x10 As TextBox
    Friend WithEvents txt100x10 As TextBox
    Friend WithEvents txt10x10 As TextBox
    Friend WithEvents txt1x10 As TextBox
    Friend WithEvents txt1000x1 As TextBox
    Friend WithEvents txt100x1 As TextBox
    Friend WithEvents txt10x1 As TextBox
    Friend WithEvents txt1x1 As TextBox
    Friend WithEvents btnResetAllBoxes As Button
    Friend WithEvents btnSetValues As Button
    Friend WithEvents btnCalculate As Button
    Friend WithEvents txtGrandTotal As TextBox
    Friend WithEvents btnQuit As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents QuitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents btnTidyUpAnswer As Button
End Class
