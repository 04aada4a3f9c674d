Partial Class SudokuForm
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SudokuForm))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.Frame4 = New System.Windows.Forms.GroupBox
        Me.Opmerk = New System.Windows.Forms.TextBox
        Me.Invoer = New System.Windows.Forms.GroupBox
        Me.BevInvoerCommand = New System.Windows.Forms.Button
        Me.InvoerCommand = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Start = New System.Windows.Forms.GroupBox
        Me.Check_uitproberen = New System.Windows.Forms.CheckBox
        Me.HerstartCommand = New System.Windows.Forms.Button
        Me.Check_module = New System.Windows.Forms.CheckBox
        Me.StartCommand = New System.Windows.Forms.Button
        Me.Check_tussenstap = New System.Windows.Forms.CheckBox
        Me.uitproberen = New System.Windows.Forms.Label
        Me.module_Renamed = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.tussenstap = New System.Windows.Forms.Label
        Me.Oplossing = New System.Windows.Forms.GroupBox
        Me._Oplos_9 = New System.Windows.Forms.TextBox
        Me._Oplos_8 = New System.Windows.Forms.TextBox
        Me._Oplos_7 = New System.Windows.Forms.TextBox
        Me._Oplos_6 = New System.Windows.Forms.TextBox
        Me._Oplos_5 = New System.Windows.Forms.TextBox
        Me._Oplos_4 = New System.Windows.Forms.TextBox
        Me._Oplos_3 = New System.Windows.Forms.TextBox
        Me._Oplos_2 = New System.Windows.Forms.TextBox
        Me._Oplos_1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me._Sudoku_0 = New System.Windows.Forms.GroupBox
        Me._BlokP_2 = New System.Windows.Forms.GroupBox
        Me._CellI_6 = New System.Windows.Forms.TextBox
        Me._CellH_6 = New System.Windows.Forms.TextBox
        Me._CellG_6 = New System.Windows.Forms.TextBox
        Me._CellI_5 = New System.Windows.Forms.TextBox
        Me._CellH_5 = New System.Windows.Forms.TextBox
        Me._CellG_5 = New System.Windows.Forms.TextBox
        Me._CellI_4 = New System.Windows.Forms.TextBox
        Me._CellH_4 = New System.Windows.Forms.TextBox
        Me._CellG_4 = New System.Windows.Forms.TextBox
        Me._BlokP_1 = New System.Windows.Forms.GroupBox
        Me._CellF_6 = New System.Windows.Forms.TextBox
        Me._CellE_6 = New System.Windows.Forms.TextBox
        Me._CellD_6 = New System.Windows.Forms.TextBox
        Me._CellF_5 = New System.Windows.Forms.TextBox
        Me._CellE_5 = New System.Windows.Forms.TextBox
        Me._CellD_5 = New System.Windows.Forms.TextBox
        Me._CellF_4 = New System.Windows.Forms.TextBox
        Me._CellE_4 = New System.Windows.Forms.TextBox
        Me._CellD_4 = New System.Windows.Forms.TextBox
        Me._BlokW_0 = New System.Windows.Forms.GroupBox
        Me._CellF_9 = New System.Windows.Forms.TextBox
        Me._CellE_9 = New System.Windows.Forms.TextBox
        Me._CellD_9 = New System.Windows.Forms.TextBox
        Me._CellF_8 = New System.Windows.Forms.TextBox
        Me._CellE_8 = New System.Windows.Forms.TextBox
        Me._CellD_8 = New System.Windows.Forms.TextBox
        Me._CellF_7 = New System.Windows.Forms.TextBox
        Me._CellE_7 = New System.Windows.Forms.TextBox
        Me._CellD_7 = New System.Windows.Forms.TextBox
        Me._BlokS_0 = New System.Windows.Forms.GroupBox
        Me._CellC_6 = New System.Windows.Forms.TextBox
        Me._CellB_6 = New System.Windows.Forms.TextBox
        Me._CellA_6 = New System.Windows.Forms.TextBox
        Me._CellC_5 = New System.Windows.Forms.TextBox
        Me._CellB_5 = New System.Windows.Forms.TextBox
        Me._CellA_5 = New System.Windows.Forms.TextBox
        Me._CellC_4 = New System.Windows.Forms.TextBox
        Me._CellB_4 = New System.Windows.Forms.TextBox
        Me._CellA_4 = New System.Windows.Forms.TextBox
        Me._BlokR_0 = New System.Windows.Forms.GroupBox
        Me._CellI_3 = New System.Windows.Forms.TextBox
        Me._CellH_3 = New System.Windows.Forms.TextBox
        Me._CellG_3 = New System.Windows.Forms.TextBox
        Me._CellI_2 = New System.Windows.Forms.TextBox
        Me._CellH_2 = New System.Windows.Forms.TextBox
        Me._CellG_2 = New System.Windows.Forms.TextBox
        Me._CellI_1 = New System.Windows.Forms.TextBox
        Me._CellH_1 = New System.Windows.Forms.TextBox
        Me._CellG_1 = New System.Windows.Forms.TextBox
        Me._BlokQ_0 = New System.Windows.Forms.GroupBox
        Me._CellF_3 = New System.Windows.Forms.TextBox
        Me._CellE_3 = New System.Windows.Forms.TextBox
        Me._CellD_3 = New System.Windows.Forms.TextBox
        Me._CellF_2 = New System.Windows.Forms.TextBox
        Me._CellE_2 = New System.Windows.Forms.TextBox
        Me._CellD_2 = New System.Windows.Forms.TextBox
        Me._CellF_1 = New System.Windows.Forms.TextBox
        Me._CellE_1 = New System.Windows.Forms.TextBox
        Me._CellD_1 = New System.Windows.Forms.TextBox
        Me._BlokX_0 = New System.Windows.Forms.GroupBox
        Me._CellI_9 = New System.Windows.Forms.TextBox
        Me._CellH_9 = New System.Windows.Forms.TextBox
        Me._CellG_9 = New System.Windows.Forms.TextBox
        Me._CellI_8 = New System.Windows.Forms.TextBox
        Me._CellH_8 = New System.Windows.Forms.TextBox
        Me._CellG_8 = New System.Windows.Forms.TextBox
        Me._CellI_7 = New System.Windows.Forms.TextBox
        Me._CellH_7 = New System.Windows.Forms.TextBox
        Me._CellG_7 = New System.Windows.Forms.TextBox
        Me._BlokV_0 = New System.Windows.Forms.GroupBox
        Me._CellA_7 = New System.Windows.Forms.TextBox
        Me._CellB_7 = New System.Windows.Forms.TextBox
        Me._CellC_7 = New System.Windows.Forms.TextBox
        Me._CellA_8 = New System.Windows.Forms.TextBox
        Me._CellB_8 = New System.Windows.Forms.TextBox
        Me._CellC_8 = New System.Windows.Forms.TextBox
        Me._CellA_9 = New System.Windows.Forms.TextBox
        Me._CellB_9 = New System.Windows.Forms.TextBox
        Me._CellC_9 = New System.Windows.Forms.TextBox
        Me._BlokP_0 = New System.Windows.Forms.GroupBox
        Me._CellA_1 = New System.Windows.Forms.TextBox
        Me._CellB_1 = New System.Windows.Forms.TextBox
        Me._CellC_1 = New System.Windows.Forms.TextBox
        Me._CellA_2 = New System.Windows.Forms.TextBox
        Me._CellB_2 = New System.Windows.Forms.TextBox
        Me._CellC_2 = New System.Windows.Forms.TextBox
        Me._CellA_3 = New System.Windows.Forms.TextBox
        Me._CellB_3 = New System.Windows.Forms.TextBox
        Me._CellC_3 = New System.Windows.Forms.TextBox
        Me.BlokP = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.BlokQ = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.BlokR = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.BlokS = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.BlokV = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.BlokW = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.BlokX = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.CellA = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.CellB = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.CellC = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.CellD = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.CellE = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.CellF = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.CellG = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.CellH = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.CellI = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Oplos = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Sudoku = New Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray(Me.components)
        Me.Frame4.SuspendLayout()
        Me.Invoer.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Start.SuspendLayout()
        Me.Oplossing.SuspendLayout()
        Me._Sudoku_0.SuspendLayout()
        Me._BlokP_2.SuspendLayout()
        Me._BlokP_1.SuspendLayout()
        Me._BlokW_0.SuspendLayout()
        Me._BlokS_0.SuspendLayout()
        Me._BlokR_0.SuspendLayout()
        Me._BlokQ_0.SuspendLayout()
        Me._BlokX_0.SuspendLayout()
        Me._BlokV_0.SuspendLayout()
        Me._BlokP_0.SuspendLayout()
        CType(Me.BlokP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlokQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlokR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlokS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlokV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlokW, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlokX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CellI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oplos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sudoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.Opmerk)
        Me.Frame4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(16, 432)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(409, 73)
        Me.Frame4.TabIndex = 108
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Opmerking:"
        '
        'Opmerk
        '
        Me.Opmerk.AcceptsReturn = True
        Me.Opmerk.BackColor = System.Drawing.SystemColors.Window
        Me.Opmerk.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Opmerk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Opmerk.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Opmerk.Location = New System.Drawing.Point(16, 24)
        Me.Opmerk.MaxLength = 0
        Me.Opmerk.Name = "Opmerk"
        Me.Opmerk.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opmerk.Size = New System.Drawing.Size(377, 22)
        Me.Opmerk.TabIndex = 0
        Me.Opmerk.Text = "Sudoku oplossen"
        '
        'Invoer
        '
        Me.Invoer.BackColor = System.Drawing.SystemColors.Control
        Me.Invoer.Controls.Add(Me.BevInvoerCommand)
        Me.Invoer.Controls.Add(Me.InvoerCommand)
        Me.Invoer.Controls.Add(Me.Label2)
        Me.Invoer.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Invoer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Invoer.Location = New System.Drawing.Point(16, 96)
        Me.Invoer.Name = "Invoer"
        Me.Invoer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Invoer.Size = New System.Drawing.Size(153, 123)
        Me.Invoer.TabIndex = 84
        Me.Invoer.TabStop = False
        '
        'BevInvoerCommand
        '
        Me.BevInvoerCommand.BackColor = System.Drawing.SystemColors.Control
        Me.BevInvoerCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.BevInvoerCommand.Enabled = False
        Me.BevInvoerCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BevInvoerCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BevInvoerCommand.Location = New System.Drawing.Point(24, 75)
        Me.BevInvoerCommand.Name = "BevInvoerCommand"
        Me.BevInvoerCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BevInvoerCommand.Size = New System.Drawing.Size(97, 25)
        Me.BevInvoerCommand.TabIndex = 83
        Me.BevInvoerCommand.Text = "Bevestig"
        Me.BevInvoerCommand.UseVisualStyleBackColor = False
        '
        'InvoerCommand
        '
        Me.InvoerCommand.BackColor = System.Drawing.SystemColors.Control
        Me.InvoerCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.InvoerCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InvoerCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.InvoerCommand.Location = New System.Drawing.Point(24, 44)
        Me.InvoerCommand.Name = "InvoerCommand"
        Me.InvoerCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InvoerCommand.Size = New System.Drawing.Size(97, 25)
        Me.InvoerCommand.TabIndex = 1
        Me.InvoerCommand.Text = "Invoer"
        Me.InvoerCommand.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(24, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(113, 25)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "Begin waarden"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Image1)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(16, 0)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(407, 97)
        Me.Frame2.TabIndex = 106
        Me.Frame2.TabStop = False
        '
        'Image1
        '
        Me.Image1.BackColor = System.Drawing.SystemColors.Control
        Me.Image1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(16, 16)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(115, 58)
        Me.Image1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Image1.TabIndex = 0
        Me.Image1.TabStop = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(328, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(49, 17)
        Me.Label7.TabIndex = 120
        Me.Label7.Text = "obvivo"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(163, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(130, 33)
        Me.Label6.TabIndex = 117
        Me.Label6.Text = "oplossen"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(328, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(73, 17)
        Me.Label5.TabIndex = 115
        Me.Label5.Text = "versie 1.8.0.0"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(161, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(176, 33)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "SUDOKU"
        '
        'Start
        '
        Me.Start.BackColor = System.Drawing.SystemColors.Control
        Me.Start.Controls.Add(Me.Check_uitproberen)
        Me.Start.Controls.Add(Me.HerstartCommand)
        Me.Start.Controls.Add(Me.Check_module)
        Me.Start.Controls.Add(Me.StartCommand)
        Me.Start.Controls.Add(Me.Check_tussenstap)
        Me.Start.Controls.Add(Me.uitproberen)
        Me.Start.Controls.Add(Me.module_Renamed)
        Me.Start.Controls.Add(Me.Label3)
        Me.Start.Controls.Add(Me.tussenstap)
        Me.Start.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Start.Location = New System.Drawing.Point(16, 216)
        Me.Start.Name = "Start"
        Me.Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Start.Size = New System.Drawing.Size(153, 211)
        Me.Start.TabIndex = 85
        Me.Start.TabStop = False
        '
        'Check_uitproberen
        '
        Me.Check_uitproberen.BackColor = System.Drawing.SystemColors.Control
        Me.Check_uitproberen.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_uitproberen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_uitproberen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_uitproberen.Location = New System.Drawing.Point(24, 112)
        Me.Check_uitproberen.Name = "Check_uitproberen"
        Me.Check_uitproberen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_uitproberen.Size = New System.Drawing.Size(17, 17)
        Me.Check_uitproberen.TabIndex = 121
        Me.Check_uitproberen.Text = "Check1"
        Me.Check_uitproberen.UseVisualStyleBackColor = False
        '
        'HerstartCommand
        '
        Me.HerstartCommand.BackColor = System.Drawing.SystemColors.Control
        Me.HerstartCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.HerstartCommand.Enabled = False
        Me.HerstartCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HerstartCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.HerstartCommand.Location = New System.Drawing.Point(24, 176)
        Me.HerstartCommand.Name = "HerstartCommand"
        Me.HerstartCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HerstartCommand.Size = New System.Drawing.Size(97, 25)
        Me.HerstartCommand.TabIndex = 116
        Me.HerstartCommand.Text = "Herstart"
        Me.HerstartCommand.UseVisualStyleBackColor = False
        '
        'Check_module
        '
        Me.Check_module.BackColor = System.Drawing.SystemColors.Control
        Me.Check_module.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_module.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_module.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_module.Location = New System.Drawing.Point(27, 80)
        Me.Check_module.Name = "Check_module"
        Me.Check_module.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_module.Size = New System.Drawing.Size(17, 17)
        Me.Check_module.TabIndex = 112
        Me.Check_module.Text = "Check1"
        Me.Check_module.UseVisualStyleBackColor = False
        '
        'StartCommand
        '
        Me.StartCommand.BackColor = System.Drawing.SystemColors.Control
        Me.StartCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.StartCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.StartCommand.Location = New System.Drawing.Point(24, 144)
        Me.StartCommand.Name = "StartCommand"
        Me.StartCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartCommand.Size = New System.Drawing.Size(97, 25)
        Me.StartCommand.TabIndex = 105
        Me.StartCommand.Text = "Start"
        Me.StartCommand.UseVisualStyleBackColor = False
        '
        'Check_tussenstap
        '
        Me.Check_tussenstap.BackColor = System.Drawing.SystemColors.Control
        Me.Check_tussenstap.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check_tussenstap.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_tussenstap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check_tussenstap.Location = New System.Drawing.Point(24, 48)
        Me.Check_tussenstap.Name = "Check_tussenstap"
        Me.Check_tussenstap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check_tussenstap.Size = New System.Drawing.Size(17, 17)
        Me.Check_tussenstap.TabIndex = 95
        Me.Check_tussenstap.Text = "Check1"
        Me.Check_tussenstap.UseVisualStyleBackColor = False
        '
        'uitproberen
        '
        Me.uitproberen.BackColor = System.Drawing.SystemColors.Control
        Me.uitproberen.Cursor = System.Windows.Forms.Cursors.Default
        Me.uitproberen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.uitproberen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.uitproberen.Location = New System.Drawing.Point(48, 112)
        Me.uitproberen.Name = "uitproberen"
        Me.uitproberen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.uitproberen.Size = New System.Drawing.Size(97, 25)
        Me.uitproberen.TabIndex = 122
        Me.uitproberen.Text = "uitproberen toestaan"
        '
        'module_Renamed
        '
        Me.module_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.module_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.module_Renamed.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.module_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.module_Renamed.Location = New System.Drawing.Point(47, 80)
        Me.module_Renamed.Name = "module_Renamed"
        Me.module_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.module_Renamed.Size = New System.Drawing.Size(89, 26)
        Me.module_Renamed.TabIndex = 113
        Me.module_Renamed.Text = "weergave modules"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(24, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(105, 25)
        Me.Label3.TabIndex = 111
        Me.Label3.Text = "Start Opties"
        '
        'tussenstap
        '
        Me.tussenstap.BackColor = System.Drawing.SystemColors.Control
        Me.tussenstap.Cursor = System.Windows.Forms.Cursors.Default
        Me.tussenstap.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tussenstap.ForeColor = System.Drawing.SystemColors.ControlText
        Me.tussenstap.Location = New System.Drawing.Point(48, 48)
        Me.tussenstap.Name = "tussenstap"
        Me.tussenstap.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tussenstap.Size = New System.Drawing.Size(97, 32)
        Me.tussenstap.TabIndex = 110
        Me.tussenstap.Text = "weergave tussenstappen"
        '
        'Oplossing
        '
        Me.Oplossing.BackColor = System.Drawing.SystemColors.Control
        Me.Oplossing.Controls.Add(Me._Oplos_9)
        Me.Oplossing.Controls.Add(Me._Oplos_8)
        Me.Oplossing.Controls.Add(Me._Oplos_7)
        Me.Oplossing.Controls.Add(Me._Oplos_6)
        Me.Oplossing.Controls.Add(Me._Oplos_5)
        Me.Oplossing.Controls.Add(Me._Oplos_4)
        Me.Oplossing.Controls.Add(Me._Oplos_3)
        Me.Oplossing.Controls.Add(Me._Oplos_2)
        Me.Oplossing.Controls.Add(Me._Oplos_1)
        Me.Oplossing.Controls.Add(Me.Label4)
        Me.Oplossing.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oplossing.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Oplossing.Location = New System.Drawing.Point(176, 360)
        Me.Oplossing.Name = "Oplossing"
        Me.Oplossing.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Oplossing.Size = New System.Drawing.Size(246, 65)
        Me.Oplossing.TabIndex = 94
        Me.Oplossing.TabStop = False
        '
        '_Oplos_9
        '
        Me._Oplos_9.AcceptsReturn = True
        Me._Oplos_9.BackColor = System.Drawing.SystemColors.Window
        Me._Oplos_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Oplos_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Oplos_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Oplos.SetIndex(Me._Oplos_9, CType(9, Short))
        Me._Oplos_9.Location = New System.Drawing.Point(216, 40)
        Me._Oplos_9.MaxLength = 0
        Me._Oplos_9.Name = "_Oplos_9"
        Me._Oplos_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Oplos_9.Size = New System.Drawing.Size(17, 20)
        Me._Oplos_9.TabIndex = 104
        Me._Oplos_9.Text = "9"
        Me._Oplos_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Oplos_8
        '
        Me._Oplos_8.AcceptsReturn = True
        Me._Oplos_8.BackColor = System.Drawing.SystemColors.Window
        Me._Oplos_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Oplos_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Oplos_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Oplos.SetIndex(Me._Oplos_8, CType(8, Short))
        Me._Oplos_8.Location = New System.Drawing.Point(192, 40)
        Me._Oplos_8.MaxLength = 0
        Me._Oplos_8.Name = "_Oplos_8"
        Me._Oplos_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Oplos_8.Size = New System.Drawing.Size(17, 20)
        Me._Oplos_8.TabIndex = 103
        Me._Oplos_8.Text = "8"
        Me._Oplos_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Oplos_7
        '
        Me._Oplos_7.AcceptsReturn = True
        Me._Oplos_7.BackColor = System.Drawing.SystemColors.Window
        Me._Oplos_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Oplos_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Oplos_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Oplos.SetIndex(Me._Oplos_7, CType(7, Short))
        Me._Oplos_7.Location = New System.Drawing.Point(168, 40)
        Me._Oplos_7.MaxLength = 0
        Me._Oplos_7.Name = "_Oplos_7"
        Me._Oplos_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Oplos_7.Size = New System.Drawing.Size(17, 20)
        Me._Oplos_7.TabIndex = 102
        Me._Oplos_7.Text = "7"
        Me._Oplos_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Oplos_6
        '
        Me._Oplos_6.AcceptsReturn = True
        Me._Oplos_6.BackColor = System.Drawing.SystemColors.Window
        Me._Oplos_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Oplos_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Oplos_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Oplos.SetIndex(Me._Oplos_6, CType(6, Short))
        Me._Oplos_6.Location = New System.Drawing.Point(144, 40)
        Me._Oplos_6.MaxLength = 0
        Me._Oplos_6.Name = "_Oplos_6"
        Me._Oplos_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Oplos_6.Size = New System.Drawing.Size(17, 20)
        Me._Oplos_6.TabIndex = 101
        Me._Oplos_6.Text = "6"
        Me._Oplos_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Oplos_5
        '
        Me._Oplos_5.AcceptsReturn = True
        Me._Oplos_5.BackColor = System.Drawing.SystemColors.Window
        Me._Oplos_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Oplos_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Oplos_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Oplos.SetIndex(Me._Oplos_5, CType(5, Short))
        Me._Oplos_5.Location = New System.Drawing.Point(120, 40)
        Me._Oplos_5.MaxLength = 0
        Me._Oplos_5.Name = "_Oplos_5"
        Me._Oplos_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Oplos_5.Size = New System.Drawing.Size(17, 20)
        Me._Oplos_5.TabIndex = 100
        Me._Oplos_5.Text = "5"
        Me._Oplos_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Oplos_4
        '
        Me._Oplos_4.AcceptsReturn = True
        Me._Oplos_4.BackColor = System.Drawing.SystemColors.Window
        Me._Oplos_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Oplos_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Oplos_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Oplos.SetIndex(Me._Oplos_4, CType(4, Short))
        Me._Oplos_4.Location = New System.Drawing.Point(96, 40)
        Me._Oplos_4.MaxLength = 0
        Me._Oplos_4.Name = "_Oplos_4"
        Me._Oplos_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Oplos_4.Size = New System.Drawing.Size(17, 20)
        Me._Oplos_4.TabIndex = 99
        Me._Oplos_4.Text = "4"
        Me._Oplos_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Oplos_3
        '
        Me._Oplos_3.AcceptsReturn = True
        Me._Oplos_3.BackColor = System.Drawing.SystemColors.Window
        Me._Oplos_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Oplos_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Oplos_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Oplos.SetIndex(Me._Oplos_3, CType(3, Short))
        Me._Oplos_3.Location = New System.Drawing.Point(72, 40)
        Me._Oplos_3.MaxLength = 0
        Me._Oplos_3.Name = "_Oplos_3"
        Me._Oplos_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Oplos_3.Size = New System.Drawing.Size(17, 20)
        Me._Oplos_3.TabIndex = 98
        Me._Oplos_3.Text = "3"
        Me._Oplos_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Oplos_2
        '
        Me._Oplos_2.AcceptsReturn = True
        Me._Oplos_2.BackColor = System.Drawing.SystemColors.Window
        Me._Oplos_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Oplos_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Oplos_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Oplos.SetIndex(Me._Oplos_2, CType(2, Short))
        Me._Oplos_2.Location = New System.Drawing.Point(48, 40)
        Me._Oplos_2.MaxLength = 0
        Me._Oplos_2.Name = "_Oplos_2"
        Me._Oplos_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Oplos_2.Size = New System.Drawing.Size(17, 20)
        Me._Oplos_2.TabIndex = 97
        Me._Oplos_2.Text = "2"
        Me._Oplos_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_Oplos_1
        '
        Me._Oplos_1.AcceptsReturn = True
        Me._Oplos_1.BackColor = System.Drawing.SystemColors.Window
        Me._Oplos_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Oplos_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Oplos_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Oplos.SetIndex(Me._Oplos_1, CType(1, Short))
        Me._Oplos_1.Location = New System.Drawing.Point(24, 40)
        Me._Oplos_1.MaxLength = 0
        Me._Oplos_1.Name = "_Oplos_1"
        Me._Oplos_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Oplos_1.Size = New System.Drawing.Size(17, 20)
        Me._Oplos_1.TabIndex = 96
        Me._Oplos_1.Text = "1"
        Me._Oplos_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(24, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(153, 17)
        Me.Label4.TabIndex = 114
        Me.Label4.Text = "Kompleet:"
        '
        '_Sudoku_0
        '
        Me._Sudoku_0.BackColor = System.Drawing.SystemColors.Control
        Me._Sudoku_0.Controls.Add(Me._BlokP_2)
        Me._Sudoku_0.Controls.Add(Me._BlokP_1)
        Me._Sudoku_0.Controls.Add(Me._BlokW_0)
        Me._Sudoku_0.Controls.Add(Me._BlokS_0)
        Me._Sudoku_0.Controls.Add(Me._BlokR_0)
        Me._Sudoku_0.Controls.Add(Me._BlokQ_0)
        Me._Sudoku_0.Controls.Add(Me._BlokX_0)
        Me._Sudoku_0.Controls.Add(Me._BlokV_0)
        Me._Sudoku_0.Controls.Add(Me._BlokP_0)
        Me._Sudoku_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Sudoku_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Sudoku.SetIndex(Me._Sudoku_0, CType(0, Short))
        Me._Sudoku_0.Location = New System.Drawing.Point(176, 96)
        Me._Sudoku_0.Name = "_Sudoku_0"
        Me._Sudoku_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Sudoku_0.Size = New System.Drawing.Size(246, 265)
        Me._Sudoku_0.TabIndex = 86
        Me._Sudoku_0.TabStop = False
        '
        '_BlokP_2
        '
        Me._BlokP_2.BackColor = System.Drawing.SystemColors.Control
        Me._BlokP_2.Controls.Add(Me._CellI_6)
        Me._BlokP_2.Controls.Add(Me._CellH_6)
        Me._BlokP_2.Controls.Add(Me._CellG_6)
        Me._BlokP_2.Controls.Add(Me._CellI_5)
        Me._BlokP_2.Controls.Add(Me._CellH_5)
        Me._BlokP_2.Controls.Add(Me._CellG_5)
        Me._BlokP_2.Controls.Add(Me._CellI_4)
        Me._BlokP_2.Controls.Add(Me._CellH_4)
        Me._BlokP_2.Controls.Add(Me._CellG_4)
        Me._BlokP_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BlokP_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlokP.SetIndex(Me._BlokP_2, CType(2, Short))
        Me._BlokP_2.Location = New System.Drawing.Point(168, 92)
        Me._BlokP_2.Name = "_BlokP_2"
        Me._BlokP_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._BlokP_2.Size = New System.Drawing.Size(70, 82)
        Me._BlokP_2.TabIndex = 119
        Me._BlokP_2.TabStop = False
        '
        '_CellI_6
        '
        Me._CellI_6.AcceptsReturn = True
        Me._CellI_6.BackColor = System.Drawing.SystemColors.Window
        Me._CellI_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellI_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellI_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellI.SetIndex(Me._CellI_6, CType(6, Short))
        Me._CellI_6.Location = New System.Drawing.Point(46, 56)
        Me._CellI_6.MaxLength = 2
        Me._CellI_6.Name = "_CellI_6"
        Me._CellI_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellI_6.Size = New System.Drawing.Size(21, 26)
        Me._CellI_6.TabIndex = 55
        Me._CellI_6.Text = "1"
        Me._CellI_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellH_6
        '
        Me._CellH_6.AcceptsReturn = True
        Me._CellH_6.BackColor = System.Drawing.SystemColors.Window
        Me._CellH_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellH_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellH_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellH.SetIndex(Me._CellH_6, CType(6, Short))
        Me._CellH_6.Location = New System.Drawing.Point(24, 56)
        Me._CellH_6.MaxLength = 2
        Me._CellH_6.Name = "_CellH_6"
        Me._CellH_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellH_6.Size = New System.Drawing.Size(21, 26)
        Me._CellH_6.TabIndex = 54
        Me._CellH_6.Text = "1"
        Me._CellH_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellG_6
        '
        Me._CellG_6.AcceptsReturn = True
        Me._CellG_6.BackColor = System.Drawing.SystemColors.Window
        Me._CellG_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellG_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellG_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellG.SetIndex(Me._CellG_6, CType(6, Short))
        Me._CellG_6.Location = New System.Drawing.Point(2, 56)
        Me._CellG_6.MaxLength = 2
        Me._CellG_6.Name = "_CellG_6"
        Me._CellG_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellG_6.Size = New System.Drawing.Size(21, 26)
        Me._CellG_6.TabIndex = 53
        Me._CellG_6.Text = "1"
        Me._CellG_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellI_5
        '
        Me._CellI_5.AcceptsReturn = True
        Me._CellI_5.BackColor = System.Drawing.SystemColors.Window
        Me._CellI_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellI_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellI_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellI.SetIndex(Me._CellI_5, CType(5, Short))
        Me._CellI_5.Location = New System.Drawing.Point(46, 32)
        Me._CellI_5.MaxLength = 2
        Me._CellI_5.Name = "_CellI_5"
        Me._CellI_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellI_5.Size = New System.Drawing.Size(21, 26)
        Me._CellI_5.TabIndex = 52
        Me._CellI_5.Text = "1"
        Me._CellI_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellH_5
        '
        Me._CellH_5.AcceptsReturn = True
        Me._CellH_5.BackColor = System.Drawing.SystemColors.Window
        Me._CellH_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellH_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellH_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellH.SetIndex(Me._CellH_5, CType(5, Short))
        Me._CellH_5.Location = New System.Drawing.Point(24, 32)
        Me._CellH_5.MaxLength = 2
        Me._CellH_5.Name = "_CellH_5"
        Me._CellH_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellH_5.Size = New System.Drawing.Size(21, 26)
        Me._CellH_5.TabIndex = 51
        Me._CellH_5.Text = "1"
        Me._CellH_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellG_5
        '
        Me._CellG_5.AcceptsReturn = True
        Me._CellG_5.BackColor = System.Drawing.SystemColors.Window
        Me._CellG_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellG_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellG_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellG.SetIndex(Me._CellG_5, CType(5, Short))
        Me._CellG_5.Location = New System.Drawing.Point(2, 32)
        Me._CellG_5.MaxLength = 2
        Me._CellG_5.Name = "_CellG_5"
        Me._CellG_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellG_5.Size = New System.Drawing.Size(21, 26)
        Me._CellG_5.TabIndex = 50
        Me._CellG_5.Text = "1"
        Me._CellG_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellI_4
        '
        Me._CellI_4.AcceptsReturn = True
        Me._CellI_4.BackColor = System.Drawing.SystemColors.Window
        Me._CellI_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellI_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellI_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellI.SetIndex(Me._CellI_4, CType(4, Short))
        Me._CellI_4.Location = New System.Drawing.Point(46, 8)
        Me._CellI_4.MaxLength = 2
        Me._CellI_4.Name = "_CellI_4"
        Me._CellI_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellI_4.Size = New System.Drawing.Size(21, 26)
        Me._CellI_4.TabIndex = 49
        Me._CellI_4.Text = "1"
        Me._CellI_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellH_4
        '
        Me._CellH_4.AcceptsReturn = True
        Me._CellH_4.BackColor = System.Drawing.SystemColors.Window
        Me._CellH_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellH_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellH_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellH.SetIndex(Me._CellH_4, CType(4, Short))
        Me._CellH_4.Location = New System.Drawing.Point(24, 8)
        Me._CellH_4.MaxLength = 2
        Me._CellH_4.Name = "_CellH_4"
        Me._CellH_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellH_4.Size = New System.Drawing.Size(21, 26)
        Me._CellH_4.TabIndex = 48
        Me._CellH_4.Text = "1"
        Me._CellH_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellG_4
        '
        Me._CellG_4.AcceptsReturn = True
        Me._CellG_4.BackColor = System.Drawing.SystemColors.Window
        Me._CellG_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellG_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellG_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellG.SetIndex(Me._CellG_4, CType(4, Short))
        Me._CellG_4.Location = New System.Drawing.Point(2, 8)
        Me._CellG_4.MaxLength = 2
        Me._CellG_4.Name = "_CellG_4"
        Me._CellG_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellG_4.Size = New System.Drawing.Size(21, 26)
        Me._CellG_4.TabIndex = 47
        Me._CellG_4.Text = "1"
        Me._CellG_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_BlokP_1
        '
        Me._BlokP_1.BackColor = System.Drawing.SystemColors.Control
        Me._BlokP_1.Controls.Add(Me._CellF_6)
        Me._BlokP_1.Controls.Add(Me._CellE_6)
        Me._BlokP_1.Controls.Add(Me._CellD_6)
        Me._BlokP_1.Controls.Add(Me._CellF_5)
        Me._BlokP_1.Controls.Add(Me._CellE_5)
        Me._BlokP_1.Controls.Add(Me._CellD_5)
        Me._BlokP_1.Controls.Add(Me._CellF_4)
        Me._BlokP_1.Controls.Add(Me._CellE_4)
        Me._BlokP_1.Controls.Add(Me._CellD_4)
        Me._BlokP_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BlokP_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlokP.SetIndex(Me._BlokP_1, CType(1, Short))
        Me._BlokP_1.Location = New System.Drawing.Point(88, 92)
        Me._BlokP_1.Name = "_BlokP_1"
        Me._BlokP_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._BlokP_1.Size = New System.Drawing.Size(70, 82)
        Me._BlokP_1.TabIndex = 118
        Me._BlokP_1.TabStop = False
        '
        '_CellF_6
        '
        Me._CellF_6.AcceptsReturn = True
        Me._CellF_6.BackColor = System.Drawing.SystemColors.Window
        Me._CellF_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellF_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellF_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellF.SetIndex(Me._CellF_6, CType(6, Short))
        Me._CellF_6.Location = New System.Drawing.Point(46, 56)
        Me._CellF_6.MaxLength = 2
        Me._CellF_6.Name = "_CellF_6"
        Me._CellF_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellF_6.Size = New System.Drawing.Size(21, 26)
        Me._CellF_6.TabIndex = 46
        Me._CellF_6.Text = "1"
        Me._CellF_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellE_6
        '
        Me._CellE_6.AcceptsReturn = True
        Me._CellE_6.BackColor = System.Drawing.SystemColors.Window
        Me._CellE_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellE_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellE_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellE.SetIndex(Me._CellE_6, CType(6, Short))
        Me._CellE_6.Location = New System.Drawing.Point(24, 56)
        Me._CellE_6.MaxLength = 2
        Me._CellE_6.Name = "_CellE_6"
        Me._CellE_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellE_6.Size = New System.Drawing.Size(21, 26)
        Me._CellE_6.TabIndex = 45
        Me._CellE_6.Text = "1"
        Me._CellE_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellD_6
        '
        Me._CellD_6.AcceptsReturn = True
        Me._CellD_6.BackColor = System.Drawing.SystemColors.Window
        Me._CellD_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellD_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellD_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellD.SetIndex(Me._CellD_6, CType(6, Short))
        Me._CellD_6.Location = New System.Drawing.Point(2, 56)
        Me._CellD_6.MaxLength = 2
        Me._CellD_6.Name = "_CellD_6"
        Me._CellD_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellD_6.Size = New System.Drawing.Size(21, 26)
        Me._CellD_6.TabIndex = 44
        Me._CellD_6.Text = "1"
        Me._CellD_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellF_5
        '
        Me._CellF_5.AcceptsReturn = True
        Me._CellF_5.BackColor = System.Drawing.SystemColors.Window
        Me._CellF_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellF_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellF_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellF.SetIndex(Me._CellF_5, CType(5, Short))
        Me._CellF_5.Location = New System.Drawing.Point(46, 32)
        Me._CellF_5.MaxLength = 2
        Me._CellF_5.Name = "_CellF_5"
        Me._CellF_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellF_5.Size = New System.Drawing.Size(21, 26)
        Me._CellF_5.TabIndex = 43
        Me._CellF_5.Text = "1"
        Me._CellF_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellE_5
        '
        Me._CellE_5.AcceptsReturn = True
        Me._CellE_5.BackColor = System.Drawing.SystemColors.Window
        Me._CellE_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellE_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellE_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellE.SetIndex(Me._CellE_5, CType(5, Short))
        Me._CellE_5.Location = New System.Drawing.Point(24, 32)
        Me._CellE_5.MaxLength = 2
        Me._CellE_5.Name = "_CellE_5"
        Me._CellE_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellE_5.Size = New System.Drawing.Size(21, 26)
        Me._CellE_5.TabIndex = 42
        Me._CellE_5.Text = "1"
        Me._CellE_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellD_5
        '
        Me._CellD_5.AcceptsReturn = True
        Me._CellD_5.BackColor = System.Drawing.SystemColors.Window
        Me._CellD_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellD_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellD_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellD.SetIndex(Me._CellD_5, CType(5, Short))
        Me._CellD_5.Location = New System.Drawing.Point(2, 32)
        Me._CellD_5.MaxLength = 2
        Me._CellD_5.Name = "_CellD_5"
        Me._CellD_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellD_5.Size = New System.Drawing.Size(21, 26)
        Me._CellD_5.TabIndex = 41
        Me._CellD_5.Text = "1"
        Me._CellD_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellF_4
        '
        Me._CellF_4.AcceptsReturn = True
        Me._CellF_4.BackColor = System.Drawing.SystemColors.Window
        Me._CellF_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellF_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellF_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellF.SetIndex(Me._CellF_4, CType(4, Short))
        Me._CellF_4.Location = New System.Drawing.Point(46, 8)
        Me._CellF_4.MaxLength = 2
        Me._CellF_4.Name = "_CellF_4"
        Me._CellF_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellF_4.Size = New System.Drawing.Size(21, 26)
        Me._CellF_4.TabIndex = 40
        Me._CellF_4.Text = "1"
        Me._CellF_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellE_4
        '
        Me._CellE_4.AcceptsReturn = True
        Me._CellE_4.BackColor = System.Drawing.SystemColors.Window
        Me._CellE_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellE_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellE_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellE.SetIndex(Me._CellE_4, CType(4, Short))
        Me._CellE_4.Location = New System.Drawing.Point(24, 8)
        Me._CellE_4.MaxLength = 2
        Me._CellE_4.Name = "_CellE_4"
        Me._CellE_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellE_4.Size = New System.Drawing.Size(21, 26)
        Me._CellE_4.TabIndex = 39
        Me._CellE_4.Text = "1"
        Me._CellE_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellD_4
        '
        Me._CellD_4.AcceptsReturn = True
        Me._CellD_4.BackColor = System.Drawing.SystemColors.Window
        Me._CellD_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellD_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellD_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellD.SetIndex(Me._CellD_4, CType(4, Short))
        Me._CellD_4.Location = New System.Drawing.Point(2, 8)
        Me._CellD_4.MaxLength = 2
        Me._CellD_4.Name = "_CellD_4"
        Me._CellD_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellD_4.Size = New System.Drawing.Size(21, 26)
        Me._CellD_4.TabIndex = 38
        Me._CellD_4.Text = "1"
        Me._CellD_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_BlokW_0
        '
        Me._BlokW_0.BackColor = System.Drawing.SystemColors.Control
        Me._BlokW_0.Controls.Add(Me._CellF_9)
        Me._BlokW_0.Controls.Add(Me._CellE_9)
        Me._BlokW_0.Controls.Add(Me._CellD_9)
        Me._BlokW_0.Controls.Add(Me._CellF_8)
        Me._BlokW_0.Controls.Add(Me._CellE_8)
        Me._BlokW_0.Controls.Add(Me._CellD_8)
        Me._BlokW_0.Controls.Add(Me._CellF_7)
        Me._BlokW_0.Controls.Add(Me._CellE_7)
        Me._BlokW_0.Controls.Add(Me._CellD_7)
        Me._BlokW_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BlokW_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlokW.SetIndex(Me._BlokW_0, CType(0, Short))
        Me._BlokW_0.Location = New System.Drawing.Point(88, 176)
        Me._BlokW_0.Name = "_BlokW_0"
        Me._BlokW_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._BlokW_0.Size = New System.Drawing.Size(70, 82)
        Me._BlokW_0.TabIndex = 93
        Me._BlokW_0.TabStop = False
        '
        '_CellF_9
        '
        Me._CellF_9.AcceptsReturn = True
        Me._CellF_9.BackColor = System.Drawing.SystemColors.Window
        Me._CellF_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellF_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellF_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellF.SetIndex(Me._CellF_9, CType(9, Short))
        Me._CellF_9.Location = New System.Drawing.Point(46, 56)
        Me._CellF_9.MaxLength = 2
        Me._CellF_9.Name = "_CellF_9"
        Me._CellF_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellF_9.Size = New System.Drawing.Size(21, 26)
        Me._CellF_9.TabIndex = 73
        Me._CellF_9.Text = "1"
        Me._CellF_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellE_9
        '
        Me._CellE_9.AcceptsReturn = True
        Me._CellE_9.BackColor = System.Drawing.SystemColors.Window
        Me._CellE_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellE_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellE_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellE.SetIndex(Me._CellE_9, CType(9, Short))
        Me._CellE_9.Location = New System.Drawing.Point(24, 56)
        Me._CellE_9.MaxLength = 2
        Me._CellE_9.Name = "_CellE_9"
        Me._CellE_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellE_9.Size = New System.Drawing.Size(21, 26)
        Me._CellE_9.TabIndex = 72
        Me._CellE_9.Text = "1"
        Me._CellE_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellD_9
        '
        Me._CellD_9.AcceptsReturn = True
        Me._CellD_9.BackColor = System.Drawing.SystemColors.Window
        Me._CellD_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellD_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellD_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellD.SetIndex(Me._CellD_9, CType(9, Short))
        Me._CellD_9.Location = New System.Drawing.Point(2, 56)
        Me._CellD_9.MaxLength = 2
        Me._CellD_9.Name = "_CellD_9"
        Me._CellD_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellD_9.Size = New System.Drawing.Size(21, 26)
        Me._CellD_9.TabIndex = 71
        Me._CellD_9.Text = "1"
        Me._CellD_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellF_8
        '
        Me._CellF_8.AcceptsReturn = True
        Me._CellF_8.BackColor = System.Drawing.SystemColors.Window
        Me._CellF_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellF_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellF_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellF.SetIndex(Me._CellF_8, CType(8, Short))
        Me._CellF_8.Location = New System.Drawing.Point(46, 32)
        Me._CellF_8.MaxLength = 2
        Me._CellF_8.Name = "_CellF_8"
        Me._CellF_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellF_8.Size = New System.Drawing.Size(21, 26)
        Me._CellF_8.TabIndex = 70
        Me._CellF_8.Text = "1"
        Me._CellF_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellE_8
        '
        Me._CellE_8.AcceptsReturn = True
        Me._CellE_8.BackColor = System.Drawing.SystemColors.Window
        Me._CellE_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellE_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellE_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellE.SetIndex(Me._CellE_8, CType(8, Short))
        Me._CellE_8.Location = New System.Drawing.Point(24, 32)
        Me._CellE_8.MaxLength = 2
        Me._CellE_8.Name = "_CellE_8"
        Me._CellE_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellE_8.Size = New System.Drawing.Size(21, 26)
        Me._CellE_8.TabIndex = 69
        Me._CellE_8.Text = "1"
        Me._CellE_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellD_8
        '
        Me._CellD_8.AcceptsReturn = True
        Me._CellD_8.BackColor = System.Drawing.SystemColors.Window
        Me._CellD_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellD_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellD_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellD.SetIndex(Me._CellD_8, CType(8, Short))
        Me._CellD_8.Location = New System.Drawing.Point(2, 32)
        Me._CellD_8.MaxLength = 2
        Me._CellD_8.Name = "_CellD_8"
        Me._CellD_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellD_8.Size = New System.Drawing.Size(21, 26)
        Me._CellD_8.TabIndex = 68
        Me._CellD_8.Text = "1"
        Me._CellD_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellF_7
        '
        Me._CellF_7.AcceptsReturn = True
        Me._CellF_7.BackColor = System.Drawing.SystemColors.Window
        Me._CellF_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellF_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellF_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellF.SetIndex(Me._CellF_7, CType(7, Short))
        Me._CellF_7.Location = New System.Drawing.Point(46, 8)
        Me._CellF_7.MaxLength = 2
        Me._CellF_7.Name = "_CellF_7"
        Me._CellF_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellF_7.Size = New System.Drawing.Size(21, 26)
        Me._CellF_7.TabIndex = 67
        Me._CellF_7.Text = "1"
        Me._CellF_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellE_7
        '
        Me._CellE_7.AcceptsReturn = True
        Me._CellE_7.BackColor = System.Drawing.SystemColors.Window
        Me._CellE_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellE_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellE_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellE.SetIndex(Me._CellE_7, CType(7, Short))
        Me._CellE_7.Location = New System.Drawing.Point(24, 8)
        Me._CellE_7.MaxLength = 2
        Me._CellE_7.Name = "_CellE_7"
        Me._CellE_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellE_7.Size = New System.Drawing.Size(21, 26)
        Me._CellE_7.TabIndex = 66
        Me._CellE_7.Text = "1"
        Me._CellE_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellD_7
        '
        Me._CellD_7.AcceptsReturn = True
        Me._CellD_7.BackColor = System.Drawing.SystemColors.Window
        Me._CellD_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellD_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellD_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellD.SetIndex(Me._CellD_7, CType(7, Short))
        Me._CellD_7.Location = New System.Drawing.Point(2, 8)
        Me._CellD_7.MaxLength = 2
        Me._CellD_7.Name = "_CellD_7"
        Me._CellD_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellD_7.Size = New System.Drawing.Size(21, 26)
        Me._CellD_7.TabIndex = 65
        Me._CellD_7.Text = "1"
        Me._CellD_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_BlokS_0
        '
        Me._BlokS_0.BackColor = System.Drawing.SystemColors.Control
        Me._BlokS_0.Controls.Add(Me._CellC_6)
        Me._BlokS_0.Controls.Add(Me._CellB_6)
        Me._BlokS_0.Controls.Add(Me._CellA_6)
        Me._BlokS_0.Controls.Add(Me._CellC_5)
        Me._BlokS_0.Controls.Add(Me._CellB_5)
        Me._BlokS_0.Controls.Add(Me._CellA_5)
        Me._BlokS_0.Controls.Add(Me._CellC_4)
        Me._BlokS_0.Controls.Add(Me._CellB_4)
        Me._BlokS_0.Controls.Add(Me._CellA_4)
        Me._BlokS_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BlokS_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlokS.SetIndex(Me._BlokS_0, CType(0, Short))
        Me._BlokS_0.Location = New System.Drawing.Point(8, 92)
        Me._BlokS_0.Name = "_BlokS_0"
        Me._BlokS_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._BlokS_0.Size = New System.Drawing.Size(70, 82)
        Me._BlokS_0.TabIndex = 92
        Me._BlokS_0.TabStop = False
        '
        '_CellC_6
        '
        Me._CellC_6.AcceptsReturn = True
        Me._CellC_6.BackColor = System.Drawing.SystemColors.Window
        Me._CellC_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellC_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellC_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellC.SetIndex(Me._CellC_6, CType(6, Short))
        Me._CellC_6.Location = New System.Drawing.Point(46, 56)
        Me._CellC_6.MaxLength = 2
        Me._CellC_6.Name = "_CellC_6"
        Me._CellC_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellC_6.Size = New System.Drawing.Size(21, 26)
        Me._CellC_6.TabIndex = 37
        Me._CellC_6.Text = "1"
        Me._CellC_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellB_6
        '
        Me._CellB_6.AcceptsReturn = True
        Me._CellB_6.BackColor = System.Drawing.SystemColors.Window
        Me._CellB_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellB_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellB_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellB.SetIndex(Me._CellB_6, CType(6, Short))
        Me._CellB_6.Location = New System.Drawing.Point(24, 56)
        Me._CellB_6.MaxLength = 2
        Me._CellB_6.Name = "_CellB_6"
        Me._CellB_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellB_6.Size = New System.Drawing.Size(21, 26)
        Me._CellB_6.TabIndex = 36
        Me._CellB_6.Text = "1"
        Me._CellB_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellA_6
        '
        Me._CellA_6.AcceptsReturn = True
        Me._CellA_6.BackColor = System.Drawing.SystemColors.Window
        Me._CellA_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellA_6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellA_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellA.SetIndex(Me._CellA_6, CType(6, Short))
        Me._CellA_6.Location = New System.Drawing.Point(2, 56)
        Me._CellA_6.MaxLength = 2
        Me._CellA_6.Name = "_CellA_6"
        Me._CellA_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellA_6.Size = New System.Drawing.Size(21, 26)
        Me._CellA_6.TabIndex = 35
        Me._CellA_6.Text = "1"
        Me._CellA_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellC_5
        '
        Me._CellC_5.AcceptsReturn = True
        Me._CellC_5.BackColor = System.Drawing.SystemColors.Window
        Me._CellC_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellC_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellC_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellC.SetIndex(Me._CellC_5, CType(5, Short))
        Me._CellC_5.Location = New System.Drawing.Point(46, 32)
        Me._CellC_5.MaxLength = 2
        Me._CellC_5.Name = "_CellC_5"
        Me._CellC_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellC_5.Size = New System.Drawing.Size(21, 26)
        Me._CellC_5.TabIndex = 34
        Me._CellC_5.Text = "1"
        Me._CellC_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellB_5
        '
        Me._CellB_5.AcceptsReturn = True
        Me._CellB_5.BackColor = System.Drawing.SystemColors.Window
        Me._CellB_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellB_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellB_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellB.SetIndex(Me._CellB_5, CType(5, Short))
        Me._CellB_5.Location = New System.Drawing.Point(24, 32)
        Me._CellB_5.MaxLength = 2
        Me._CellB_5.Name = "_CellB_5"
        Me._CellB_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellB_5.Size = New System.Drawing.Size(21, 26)
        Me._CellB_5.TabIndex = 33
        Me._CellB_5.Text = "1"
        Me._CellB_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellA_5
        '
        Me._CellA_5.AcceptsReturn = True
        Me._CellA_5.BackColor = System.Drawing.SystemColors.Window
        Me._CellA_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellA_5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellA_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellA.SetIndex(Me._CellA_5, CType(5, Short))
        Me._CellA_5.Location = New System.Drawing.Point(2, 32)
        Me._CellA_5.MaxLength = 2
        Me._CellA_5.Name = "_CellA_5"
        Me._CellA_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellA_5.Size = New System.Drawing.Size(21, 26)
        Me._CellA_5.TabIndex = 32
        Me._CellA_5.Text = "1"
        Me._CellA_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellC_4
        '
        Me._CellC_4.AcceptsReturn = True
        Me._CellC_4.BackColor = System.Drawing.SystemColors.Window
        Me._CellC_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellC_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellC_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellC.SetIndex(Me._CellC_4, CType(4, Short))
        Me._CellC_4.Location = New System.Drawing.Point(46, 8)
        Me._CellC_4.MaxLength = 2
        Me._CellC_4.Name = "_CellC_4"
        Me._CellC_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellC_4.Size = New System.Drawing.Size(21, 26)
        Me._CellC_4.TabIndex = 31
        Me._CellC_4.Text = "1"
        Me._CellC_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellB_4
        '
        Me._CellB_4.AcceptsReturn = True
        Me._CellB_4.BackColor = System.Drawing.SystemColors.Window
        Me._CellB_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellB_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellB_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellB.SetIndex(Me._CellB_4, CType(4, Short))
        Me._CellB_4.Location = New System.Drawing.Point(24, 8)
        Me._CellB_4.MaxLength = 2
        Me._CellB_4.Name = "_CellB_4"
        Me._CellB_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellB_4.Size = New System.Drawing.Size(21, 26)
        Me._CellB_4.TabIndex = 30
        Me._CellB_4.Text = "1"
        Me._CellB_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellA_4
        '
        Me._CellA_4.AcceptsReturn = True
        Me._CellA_4.BackColor = System.Drawing.SystemColors.Window
        Me._CellA_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellA_4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellA_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellA.SetIndex(Me._CellA_4, CType(4, Short))
        Me._CellA_4.Location = New System.Drawing.Point(2, 8)
        Me._CellA_4.MaxLength = 2
        Me._CellA_4.Name = "_CellA_4"
        Me._CellA_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellA_4.Size = New System.Drawing.Size(21, 26)
        Me._CellA_4.TabIndex = 29
        Me._CellA_4.Text = "1"
        Me._CellA_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_BlokR_0
        '
        Me._BlokR_0.BackColor = System.Drawing.SystemColors.Control
        Me._BlokR_0.Controls.Add(Me._CellI_3)
        Me._BlokR_0.Controls.Add(Me._CellH_3)
        Me._BlokR_0.Controls.Add(Me._CellG_3)
        Me._BlokR_0.Controls.Add(Me._CellI_2)
        Me._BlokR_0.Controls.Add(Me._CellH_2)
        Me._BlokR_0.Controls.Add(Me._CellG_2)
        Me._BlokR_0.Controls.Add(Me._CellI_1)
        Me._BlokR_0.Controls.Add(Me._CellH_1)
        Me._BlokR_0.Controls.Add(Me._CellG_1)
        Me._BlokR_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BlokR_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlokR.SetIndex(Me._BlokR_0, CType(0, Short))
        Me._BlokR_0.Location = New System.Drawing.Point(168, 8)
        Me._BlokR_0.Name = "_BlokR_0"
        Me._BlokR_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._BlokR_0.Size = New System.Drawing.Size(70, 82)
        Me._BlokR_0.TabIndex = 91
        Me._BlokR_0.TabStop = False
        '
        '_CellI_3
        '
        Me._CellI_3.AcceptsReturn = True
        Me._CellI_3.BackColor = System.Drawing.SystemColors.Window
        Me._CellI_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellI_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellI_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellI.SetIndex(Me._CellI_3, CType(3, Short))
        Me._CellI_3.Location = New System.Drawing.Point(46, 56)
        Me._CellI_3.MaxLength = 2
        Me._CellI_3.Name = "_CellI_3"
        Me._CellI_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellI_3.Size = New System.Drawing.Size(21, 26)
        Me._CellI_3.TabIndex = 28
        Me._CellI_3.Text = "1"
        Me._CellI_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellH_3
        '
        Me._CellH_3.AcceptsReturn = True
        Me._CellH_3.BackColor = System.Drawing.SystemColors.Window
        Me._CellH_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellH_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellH_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellH.SetIndex(Me._CellH_3, CType(3, Short))
        Me._CellH_3.Location = New System.Drawing.Point(24, 56)
        Me._CellH_3.MaxLength = 2
        Me._CellH_3.Name = "_CellH_3"
        Me._CellH_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellH_3.Size = New System.Drawing.Size(21, 26)
        Me._CellH_3.TabIndex = 27
        Me._CellH_3.Text = "1"
        Me._CellH_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellG_3
        '
        Me._CellG_3.AcceptsReturn = True
        Me._CellG_3.BackColor = System.Drawing.SystemColors.Window
        Me._CellG_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellG_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellG_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellG.SetIndex(Me._CellG_3, CType(3, Short))
        Me._CellG_3.Location = New System.Drawing.Point(2, 56)
        Me._CellG_3.MaxLength = 2
        Me._CellG_3.Name = "_CellG_3"
        Me._CellG_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellG_3.Size = New System.Drawing.Size(21, 26)
        Me._CellG_3.TabIndex = 26
        Me._CellG_3.Text = "1"
        Me._CellG_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellI_2
        '
        Me._CellI_2.AcceptsReturn = True
        Me._CellI_2.BackColor = System.Drawing.SystemColors.Window
        Me._CellI_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellI_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellI_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellI.SetIndex(Me._CellI_2, CType(2, Short))
        Me._CellI_2.Location = New System.Drawing.Point(46, 32)
        Me._CellI_2.MaxLength = 2
        Me._CellI_2.Name = "_CellI_2"
        Me._CellI_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellI_2.Size = New System.Drawing.Size(21, 26)
        Me._CellI_2.TabIndex = 25
        Me._CellI_2.Text = "1"
        Me._CellI_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellH_2
        '
        Me._CellH_2.AcceptsReturn = True
        Me._CellH_2.BackColor = System.Drawing.SystemColors.Window
        Me._CellH_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellH_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellH_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellH.SetIndex(Me._CellH_2, CType(2, Short))
        Me._CellH_2.Location = New System.Drawing.Point(24, 32)
        Me._CellH_2.MaxLength = 2
        Me._CellH_2.Name = "_CellH_2"
        Me._CellH_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellH_2.Size = New System.Drawing.Size(21, 26)
        Me._CellH_2.TabIndex = 24
        Me._CellH_2.Text = "1"
        Me._CellH_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellG_2
        '
        Me._CellG_2.AcceptsReturn = True
        Me._CellG_2.BackColor = System.Drawing.SystemColors.Window
        Me._CellG_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellG_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellG_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellG.SetIndex(Me._CellG_2, CType(2, Short))
        Me._CellG_2.Location = New System.Drawing.Point(2, 32)
        Me._CellG_2.MaxLength = 2
        Me._CellG_2.Name = "_CellG_2"
        Me._CellG_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellG_2.Size = New System.Drawing.Size(21, 26)
        Me._CellG_2.TabIndex = 23
        Me._CellG_2.Text = "1"
        Me._CellG_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellI_1
        '
        Me._CellI_1.AcceptsReturn = True
        Me._CellI_1.BackColor = System.Drawing.SystemColors.Window
        Me._CellI_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellI_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellI_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellI.SetIndex(Me._CellI_1, CType(1, Short))
        Me._CellI_1.Location = New System.Drawing.Point(46, 8)
        Me._CellI_1.MaxLength = 2
        Me._CellI_1.Name = "_CellI_1"
        Me._CellI_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellI_1.Size = New System.Drawing.Size(21, 26)
        Me._CellI_1.TabIndex = 22
        Me._CellI_1.Text = "1"
        Me._CellI_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellH_1
        '
        Me._CellH_1.AcceptsReturn = True
        Me._CellH_1.BackColor = System.Drawing.SystemColors.Window
        Me._CellH_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellH_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellH_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellH.SetIndex(Me._CellH_1, CType(1, Short))
        Me._CellH_1.Location = New System.Drawing.Point(24, 8)
        Me._CellH_1.MaxLength = 2
        Me._CellH_1.Name = "_CellH_1"
        Me._CellH_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellH_1.Size = New System.Drawing.Size(21, 26)
        Me._CellH_1.TabIndex = 21
        Me._CellH_1.Text = "1"
        Me._CellH_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellG_1
        '
        Me._CellG_1.AcceptsReturn = True
        Me._CellG_1.BackColor = System.Drawing.SystemColors.Window
        Me._CellG_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellG_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellG_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellG.SetIndex(Me._CellG_1, CType(1, Short))
        Me._CellG_1.Location = New System.Drawing.Point(2, 8)
        Me._CellG_1.MaxLength = 2
        Me._CellG_1.Name = "_CellG_1"
        Me._CellG_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellG_1.Size = New System.Drawing.Size(21, 26)
        Me._CellG_1.TabIndex = 20
        Me._CellG_1.Text = "1"
        Me._CellG_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_BlokQ_0
        '
        Me._BlokQ_0.BackColor = System.Drawing.SystemColors.Control
        Me._BlokQ_0.Controls.Add(Me._CellF_3)
        Me._BlokQ_0.Controls.Add(Me._CellE_3)
        Me._BlokQ_0.Controls.Add(Me._CellD_3)
        Me._BlokQ_0.Controls.Add(Me._CellF_2)
        Me._BlokQ_0.Controls.Add(Me._CellE_2)
        Me._BlokQ_0.Controls.Add(Me._CellD_2)
        Me._BlokQ_0.Controls.Add(Me._CellF_1)
        Me._BlokQ_0.Controls.Add(Me._CellE_1)
        Me._BlokQ_0.Controls.Add(Me._CellD_1)
        Me._BlokQ_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BlokQ_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlokQ.SetIndex(Me._BlokQ_0, CType(0, Short))
        Me._BlokQ_0.Location = New System.Drawing.Point(88, 8)
        Me._BlokQ_0.Name = "_BlokQ_0"
        Me._BlokQ_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._BlokQ_0.Size = New System.Drawing.Size(70, 82)
        Me._BlokQ_0.TabIndex = 90
        Me._BlokQ_0.TabStop = False
        '
        '_CellF_3
        '
        Me._CellF_3.AcceptsReturn = True
        Me._CellF_3.BackColor = System.Drawing.SystemColors.Window
        Me._CellF_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellF_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellF_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellF.SetIndex(Me._CellF_3, CType(3, Short))
        Me._CellF_3.Location = New System.Drawing.Point(46, 56)
        Me._CellF_3.MaxLength = 2
        Me._CellF_3.Name = "_CellF_3"
        Me._CellF_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellF_3.Size = New System.Drawing.Size(21, 26)
        Me._CellF_3.TabIndex = 19
        Me._CellF_3.Text = "1"
        Me._CellF_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellE_3
        '
        Me._CellE_3.AcceptsReturn = True
        Me._CellE_3.BackColor = System.Drawing.SystemColors.Window
        Me._CellE_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellE_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellE_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellE.SetIndex(Me._CellE_3, CType(3, Short))
        Me._CellE_3.Location = New System.Drawing.Point(24, 56)
        Me._CellE_3.MaxLength = 2
        Me._CellE_3.Name = "_CellE_3"
        Me._CellE_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellE_3.Size = New System.Drawing.Size(21, 26)
        Me._CellE_3.TabIndex = 18
        Me._CellE_3.Text = "1"
        Me._CellE_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellD_3
        '
        Me._CellD_3.AcceptsReturn = True
        Me._CellD_3.BackColor = System.Drawing.SystemColors.Window
        Me._CellD_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellD_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellD_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellD.SetIndex(Me._CellD_3, CType(3, Short))
        Me._CellD_3.Location = New System.Drawing.Point(2, 56)
        Me._CellD_3.MaxLength = 2
        Me._CellD_3.Name = "_CellD_3"
        Me._CellD_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellD_3.Size = New System.Drawing.Size(21, 26)
        Me._CellD_3.TabIndex = 17
        Me._CellD_3.Text = "1"
        Me._CellD_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellF_2
        '
        Me._CellF_2.AcceptsReturn = True
        Me._CellF_2.BackColor = System.Drawing.SystemColors.Window
        Me._CellF_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellF_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellF_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellF.SetIndex(Me._CellF_2, CType(2, Short))
        Me._CellF_2.Location = New System.Drawing.Point(46, 32)
        Me._CellF_2.MaxLength = 2
        Me._CellF_2.Name = "_CellF_2"
        Me._CellF_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellF_2.Size = New System.Drawing.Size(21, 26)
        Me._CellF_2.TabIndex = 16
        Me._CellF_2.Text = "1"
        Me._CellF_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellE_2
        '
        Me._CellE_2.AcceptsReturn = True
        Me._CellE_2.BackColor = System.Drawing.SystemColors.Window
        Me._CellE_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellE_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellE_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellE.SetIndex(Me._CellE_2, CType(2, Short))
        Me._CellE_2.Location = New System.Drawing.Point(24, 32)
        Me._CellE_2.MaxLength = 2
        Me._CellE_2.Name = "_CellE_2"
        Me._CellE_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellE_2.Size = New System.Drawing.Size(21, 26)
        Me._CellE_2.TabIndex = 15
        Me._CellE_2.Text = "1"
        Me._CellE_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellD_2
        '
        Me._CellD_2.AcceptsReturn = True
        Me._CellD_2.BackColor = System.Drawing.SystemColors.Window
        Me._CellD_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellD_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellD_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellD.SetIndex(Me._CellD_2, CType(2, Short))
        Me._CellD_2.Location = New System.Drawing.Point(2, 32)
        Me._CellD_2.MaxLength = 2
        Me._CellD_2.Name = "_CellD_2"
        Me._CellD_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellD_2.Size = New System.Drawing.Size(21, 26)
        Me._CellD_2.TabIndex = 14
        Me._CellD_2.Text = "1"
        Me._CellD_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellF_1
        '
        Me._CellF_1.AcceptsReturn = True
        Me._CellF_1.BackColor = System.Drawing.SystemColors.Window
        Me._CellF_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellF_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellF_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellF.SetIndex(Me._CellF_1, CType(1, Short))
        Me._CellF_1.Location = New System.Drawing.Point(46, 8)
        Me._CellF_1.MaxLength = 2
        Me._CellF_1.Name = "_CellF_1"
        Me._CellF_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellF_1.Size = New System.Drawing.Size(21, 26)
        Me._CellF_1.TabIndex = 13
        Me._CellF_1.Text = "1"
        Me._CellF_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellE_1
        '
        Me._CellE_1.AcceptsReturn = True
        Me._CellE_1.BackColor = System.Drawing.SystemColors.Window
        Me._CellE_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellE_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellE_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellE.SetIndex(Me._CellE_1, CType(1, Short))
        Me._CellE_1.Location = New System.Drawing.Point(24, 8)
        Me._CellE_1.MaxLength = 2
        Me._CellE_1.Name = "_CellE_1"
        Me._CellE_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellE_1.Size = New System.Drawing.Size(21, 26)
        Me._CellE_1.TabIndex = 12
        Me._CellE_1.Text = "1"
        Me._CellE_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellD_1
        '
        Me._CellD_1.AcceptsReturn = True
        Me._CellD_1.BackColor = System.Drawing.SystemColors.Window
        Me._CellD_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellD_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellD_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellD.SetIndex(Me._CellD_1, CType(1, Short))
        Me._CellD_1.Location = New System.Drawing.Point(2, 8)
        Me._CellD_1.MaxLength = 2
        Me._CellD_1.Name = "_CellD_1"
        Me._CellD_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellD_1.Size = New System.Drawing.Size(21, 26)
        Me._CellD_1.TabIndex = 11
        Me._CellD_1.Text = "1"
        Me._CellD_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_BlokX_0
        '
        Me._BlokX_0.BackColor = System.Drawing.SystemColors.Control
        Me._BlokX_0.Controls.Add(Me._CellI_9)
        Me._BlokX_0.Controls.Add(Me._CellH_9)
        Me._BlokX_0.Controls.Add(Me._CellG_9)
        Me._BlokX_0.Controls.Add(Me._CellI_8)
        Me._BlokX_0.Controls.Add(Me._CellH_8)
        Me._BlokX_0.Controls.Add(Me._CellG_8)
        Me._BlokX_0.Controls.Add(Me._CellI_7)
        Me._BlokX_0.Controls.Add(Me._CellH_7)
        Me._BlokX_0.Controls.Add(Me._CellG_7)
        Me._BlokX_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BlokX_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlokX.SetIndex(Me._BlokX_0, CType(0, Short))
        Me._BlokX_0.Location = New System.Drawing.Point(168, 176)
        Me._BlokX_0.Name = "_BlokX_0"
        Me._BlokX_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._BlokX_0.Size = New System.Drawing.Size(70, 82)
        Me._BlokX_0.TabIndex = 89
        Me._BlokX_0.TabStop = False
        '
        '_CellI_9
        '
        Me._CellI_9.AcceptsReturn = True
        Me._CellI_9.BackColor = System.Drawing.SystemColors.Window
        Me._CellI_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellI_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellI_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellI.SetIndex(Me._CellI_9, CType(9, Short))
        Me._CellI_9.Location = New System.Drawing.Point(46, 56)
        Me._CellI_9.MaxLength = 2
        Me._CellI_9.Name = "_CellI_9"
        Me._CellI_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellI_9.Size = New System.Drawing.Size(21, 26)
        Me._CellI_9.TabIndex = 82
        Me._CellI_9.Text = "1"
        Me._CellI_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellH_9
        '
        Me._CellH_9.AcceptsReturn = True
        Me._CellH_9.BackColor = System.Drawing.SystemColors.Window
        Me._CellH_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellH_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellH_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellH.SetIndex(Me._CellH_9, CType(9, Short))
        Me._CellH_9.Location = New System.Drawing.Point(24, 56)
        Me._CellH_9.MaxLength = 2
        Me._CellH_9.Name = "_CellH_9"
        Me._CellH_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellH_9.Size = New System.Drawing.Size(21, 26)
        Me._CellH_9.TabIndex = 81
        Me._CellH_9.Text = "1"
        Me._CellH_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellG_9
        '
        Me._CellG_9.AcceptsReturn = True
        Me._CellG_9.BackColor = System.Drawing.SystemColors.Window
        Me._CellG_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellG_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellG_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellG.SetIndex(Me._CellG_9, CType(9, Short))
        Me._CellG_9.Location = New System.Drawing.Point(2, 56)
        Me._CellG_9.MaxLength = 2
        Me._CellG_9.Name = "_CellG_9"
        Me._CellG_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellG_9.Size = New System.Drawing.Size(21, 26)
        Me._CellG_9.TabIndex = 80
        Me._CellG_9.Text = "1"
        Me._CellG_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellI_8
        '
        Me._CellI_8.AcceptsReturn = True
        Me._CellI_8.BackColor = System.Drawing.SystemColors.Window
        Me._CellI_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellI_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellI_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellI.SetIndex(Me._CellI_8, CType(8, Short))
        Me._CellI_8.Location = New System.Drawing.Point(46, 32)
        Me._CellI_8.MaxLength = 2
        Me._CellI_8.Name = "_CellI_8"
        Me._CellI_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellI_8.Size = New System.Drawing.Size(21, 26)
        Me._CellI_8.TabIndex = 79
        Me._CellI_8.Text = "1"
        Me._CellI_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellH_8
        '
        Me._CellH_8.AcceptsReturn = True
        Me._CellH_8.BackColor = System.Drawing.SystemColors.Window
        Me._CellH_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellH_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellH_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellH.SetIndex(Me._CellH_8, CType(8, Short))
        Me._CellH_8.Location = New System.Drawing.Point(24, 32)
        Me._CellH_8.MaxLength = 2
        Me._CellH_8.Name = "_CellH_8"
        Me._CellH_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellH_8.Size = New System.Drawing.Size(21, 26)
        Me._CellH_8.TabIndex = 78
        Me._CellH_8.Text = "1"
        Me._CellH_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellG_8
        '
        Me._CellG_8.AcceptsReturn = True
        Me._CellG_8.BackColor = System.Drawing.SystemColors.Window
        Me._CellG_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellG_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellG_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellG.SetIndex(Me._CellG_8, CType(8, Short))
        Me._CellG_8.Location = New System.Drawing.Point(2, 32)
        Me._CellG_8.MaxLength = 2
        Me._CellG_8.Name = "_CellG_8"
        Me._CellG_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellG_8.Size = New System.Drawing.Size(21, 26)
        Me._CellG_8.TabIndex = 77
        Me._CellG_8.Text = "1"
        Me._CellG_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellI_7
        '
        Me._CellI_7.AcceptsReturn = True
        Me._CellI_7.BackColor = System.Drawing.SystemColors.Window
        Me._CellI_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellI_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellI_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellI.SetIndex(Me._CellI_7, CType(7, Short))
        Me._CellI_7.Location = New System.Drawing.Point(46, 8)
        Me._CellI_7.MaxLength = 2
        Me._CellI_7.Name = "_CellI_7"
        Me._CellI_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellI_7.Size = New System.Drawing.Size(21, 26)
        Me._CellI_7.TabIndex = 76
        Me._CellI_7.Text = "1"
        Me._CellI_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellH_7
        '
        Me._CellH_7.AcceptsReturn = True
        Me._CellH_7.BackColor = System.Drawing.SystemColors.Window
        Me._CellH_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellH_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellH_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellH.SetIndex(Me._CellH_7, CType(7, Short))
        Me._CellH_7.Location = New System.Drawing.Point(24, 8)
        Me._CellH_7.MaxLength = 2
        Me._CellH_7.Name = "_CellH_7"
        Me._CellH_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellH_7.Size = New System.Drawing.Size(21, 26)
        Me._CellH_7.TabIndex = 75
        Me._CellH_7.Text = "1"
        Me._CellH_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellG_7
        '
        Me._CellG_7.AcceptsReturn = True
        Me._CellG_7.BackColor = System.Drawing.SystemColors.Window
        Me._CellG_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellG_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellG_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellG.SetIndex(Me._CellG_7, CType(7, Short))
        Me._CellG_7.Location = New System.Drawing.Point(2, 8)
        Me._CellG_7.MaxLength = 2
        Me._CellG_7.Name = "_CellG_7"
        Me._CellG_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellG_7.Size = New System.Drawing.Size(21, 26)
        Me._CellG_7.TabIndex = 74
        Me._CellG_7.Text = "1"
        Me._CellG_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_BlokV_0
        '
        Me._BlokV_0.BackColor = System.Drawing.SystemColors.Control
        Me._BlokV_0.Controls.Add(Me._CellA_7)
        Me._BlokV_0.Controls.Add(Me._CellB_7)
        Me._BlokV_0.Controls.Add(Me._CellC_7)
        Me._BlokV_0.Controls.Add(Me._CellA_8)
        Me._BlokV_0.Controls.Add(Me._CellB_8)
        Me._BlokV_0.Controls.Add(Me._CellC_8)
        Me._BlokV_0.Controls.Add(Me._CellA_9)
        Me._BlokV_0.Controls.Add(Me._CellB_9)
        Me._BlokV_0.Controls.Add(Me._CellC_9)
        Me._BlokV_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BlokV_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlokV.SetIndex(Me._BlokV_0, CType(0, Short))
        Me._BlokV_0.Location = New System.Drawing.Point(8, 176)
        Me._BlokV_0.Name = "_BlokV_0"
        Me._BlokV_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._BlokV_0.Size = New System.Drawing.Size(70, 82)
        Me._BlokV_0.TabIndex = 88
        Me._BlokV_0.TabStop = False
        '
        '_CellA_7
        '
        Me._CellA_7.AcceptsReturn = True
        Me._CellA_7.BackColor = System.Drawing.SystemColors.Window
        Me._CellA_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellA_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellA_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellA.SetIndex(Me._CellA_7, CType(7, Short))
        Me._CellA_7.Location = New System.Drawing.Point(2, 8)
        Me._CellA_7.MaxLength = 2
        Me._CellA_7.Name = "_CellA_7"
        Me._CellA_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellA_7.Size = New System.Drawing.Size(21, 26)
        Me._CellA_7.TabIndex = 56
        Me._CellA_7.Text = "1"
        Me._CellA_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellB_7
        '
        Me._CellB_7.AcceptsReturn = True
        Me._CellB_7.BackColor = System.Drawing.SystemColors.Window
        Me._CellB_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellB_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellB_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellB.SetIndex(Me._CellB_7, CType(7, Short))
        Me._CellB_7.Location = New System.Drawing.Point(24, 8)
        Me._CellB_7.MaxLength = 2
        Me._CellB_7.Name = "_CellB_7"
        Me._CellB_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellB_7.Size = New System.Drawing.Size(21, 26)
        Me._CellB_7.TabIndex = 57
        Me._CellB_7.Text = "1"
        Me._CellB_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellC_7
        '
        Me._CellC_7.AcceptsReturn = True
        Me._CellC_7.BackColor = System.Drawing.SystemColors.Window
        Me._CellC_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellC_7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellC_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellC.SetIndex(Me._CellC_7, CType(7, Short))
        Me._CellC_7.Location = New System.Drawing.Point(46, 8)
        Me._CellC_7.MaxLength = 2
        Me._CellC_7.Name = "_CellC_7"
        Me._CellC_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellC_7.Size = New System.Drawing.Size(21, 26)
        Me._CellC_7.TabIndex = 58
        Me._CellC_7.Text = "1"
        Me._CellC_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellA_8
        '
        Me._CellA_8.AcceptsReturn = True
        Me._CellA_8.BackColor = System.Drawing.SystemColors.Window
        Me._CellA_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellA_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellA_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellA.SetIndex(Me._CellA_8, CType(8, Short))
        Me._CellA_8.Location = New System.Drawing.Point(2, 32)
        Me._CellA_8.MaxLength = 2
        Me._CellA_8.Name = "_CellA_8"
        Me._CellA_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellA_8.Size = New System.Drawing.Size(21, 26)
        Me._CellA_8.TabIndex = 59
        Me._CellA_8.Text = "1"
        Me._CellA_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellB_8
        '
        Me._CellB_8.AcceptsReturn = True
        Me._CellB_8.BackColor = System.Drawing.SystemColors.Window
        Me._CellB_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellB_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellB_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellB.SetIndex(Me._CellB_8, CType(8, Short))
        Me._CellB_8.Location = New System.Drawing.Point(24, 32)
        Me._CellB_8.MaxLength = 2
        Me._CellB_8.Name = "_CellB_8"
        Me._CellB_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellB_8.Size = New System.Drawing.Size(21, 26)
        Me._CellB_8.TabIndex = 60
        Me._CellB_8.Text = "1"
        Me._CellB_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellC_8
        '
        Me._CellC_8.AcceptsReturn = True
        Me._CellC_8.BackColor = System.Drawing.SystemColors.Window
        Me._CellC_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellC_8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellC_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellC.SetIndex(Me._CellC_8, CType(8, Short))
        Me._CellC_8.Location = New System.Drawing.Point(46, 32)
        Me._CellC_8.MaxLength = 2
        Me._CellC_8.Name = "_CellC_8"
        Me._CellC_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellC_8.Size = New System.Drawing.Size(21, 26)
        Me._CellC_8.TabIndex = 61
        Me._CellC_8.Text = "1"
        Me._CellC_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellA_9
        '
        Me._CellA_9.AcceptsReturn = True
        Me._CellA_9.BackColor = System.Drawing.SystemColors.Window
        Me._CellA_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellA_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellA_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellA.SetIndex(Me._CellA_9, CType(9, Short))
        Me._CellA_9.Location = New System.Drawing.Point(2, 56)
        Me._CellA_9.MaxLength = 2
        Me._CellA_9.Name = "_CellA_9"
        Me._CellA_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellA_9.Size = New System.Drawing.Size(21, 26)
        Me._CellA_9.TabIndex = 62
        Me._CellA_9.Text = "1"
        Me._CellA_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellB_9
        '
        Me._CellB_9.AcceptsReturn = True
        Me._CellB_9.BackColor = System.Drawing.SystemColors.Window
        Me._CellB_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellB_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellB_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellB.SetIndex(Me._CellB_9, CType(9, Short))
        Me._CellB_9.Location = New System.Drawing.Point(24, 56)
        Me._CellB_9.MaxLength = 2
        Me._CellB_9.Name = "_CellB_9"
        Me._CellB_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellB_9.Size = New System.Drawing.Size(21, 26)
        Me._CellB_9.TabIndex = 63
        Me._CellB_9.Text = "1"
        Me._CellB_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellC_9
        '
        Me._CellC_9.AcceptsReturn = True
        Me._CellC_9.BackColor = System.Drawing.SystemColors.Window
        Me._CellC_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellC_9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellC_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellC.SetIndex(Me._CellC_9, CType(9, Short))
        Me._CellC_9.Location = New System.Drawing.Point(46, 56)
        Me._CellC_9.MaxLength = 2
        Me._CellC_9.Name = "_CellC_9"
        Me._CellC_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellC_9.Size = New System.Drawing.Size(21, 26)
        Me._CellC_9.TabIndex = 64
        Me._CellC_9.Text = "1"
        Me._CellC_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_BlokP_0
        '
        Me._BlokP_0.BackColor = System.Drawing.SystemColors.Control
        Me._BlokP_0.Controls.Add(Me._CellA_1)
        Me._BlokP_0.Controls.Add(Me._CellB_1)
        Me._BlokP_0.Controls.Add(Me._CellC_1)
        Me._BlokP_0.Controls.Add(Me._CellA_2)
        Me._BlokP_0.Controls.Add(Me._CellB_2)
        Me._BlokP_0.Controls.Add(Me._CellC_2)
        Me._BlokP_0.Controls.Add(Me._CellA_3)
        Me._BlokP_0.Controls.Add(Me._CellB_3)
        Me._BlokP_0.Controls.Add(Me._CellC_3)
        Me._BlokP_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._BlokP_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BlokP.SetIndex(Me._BlokP_0, CType(0, Short))
        Me._BlokP_0.Location = New System.Drawing.Point(8, 8)
        Me._BlokP_0.Name = "_BlokP_0"
        Me._BlokP_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._BlokP_0.Size = New System.Drawing.Size(70, 82)
        Me._BlokP_0.TabIndex = 87
        Me._BlokP_0.TabStop = False
        '
        '_CellA_1
        '
        Me._CellA_1.AcceptsReturn = True
        Me._CellA_1.BackColor = System.Drawing.SystemColors.Window
        Me._CellA_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellA_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellA_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellA.SetIndex(Me._CellA_1, CType(1, Short))
        Me._CellA_1.Location = New System.Drawing.Point(2, 8)
        Me._CellA_1.MaxLength = 2
        Me._CellA_1.Name = "_CellA_1"
        Me._CellA_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellA_1.Size = New System.Drawing.Size(21, 26)
        Me._CellA_1.TabIndex = 2
        Me._CellA_1.Text = "1"
        Me._CellA_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellB_1
        '
        Me._CellB_1.AcceptsReturn = True
        Me._CellB_1.BackColor = System.Drawing.SystemColors.Window
        Me._CellB_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellB_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellB_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellB.SetIndex(Me._CellB_1, CType(1, Short))
        Me._CellB_1.Location = New System.Drawing.Point(24, 8)
        Me._CellB_1.MaxLength = 2
        Me._CellB_1.Name = "_CellB_1"
        Me._CellB_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellB_1.Size = New System.Drawing.Size(21, 26)
        Me._CellB_1.TabIndex = 3
        Me._CellB_1.Text = "1"
        Me._CellB_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellC_1
        '
        Me._CellC_1.AcceptsReturn = True
        Me._CellC_1.BackColor = System.Drawing.SystemColors.Window
        Me._CellC_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellC_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellC_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellC.SetIndex(Me._CellC_1, CType(1, Short))
        Me._CellC_1.Location = New System.Drawing.Point(46, 8)
        Me._CellC_1.MaxLength = 2
        Me._CellC_1.Name = "_CellC_1"
        Me._CellC_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellC_1.Size = New System.Drawing.Size(21, 26)
        Me._CellC_1.TabIndex = 4
        Me._CellC_1.Text = "1"
        Me._CellC_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellA_2
        '
        Me._CellA_2.AcceptsReturn = True
        Me._CellA_2.BackColor = System.Drawing.SystemColors.Window
        Me._CellA_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellA_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellA_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellA.SetIndex(Me._CellA_2, CType(2, Short))
        Me._CellA_2.Location = New System.Drawing.Point(2, 32)
        Me._CellA_2.MaxLength = 2
        Me._CellA_2.Name = "_CellA_2"
        Me._CellA_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellA_2.Size = New System.Drawing.Size(21, 26)
        Me._CellA_2.TabIndex = 5
        Me._CellA_2.Text = "1"
        Me._CellA_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellB_2
        '
        Me._CellB_2.AcceptsReturn = True
        Me._CellB_2.BackColor = System.Drawing.SystemColors.Window
        Me._CellB_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellB_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellB_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellB.SetIndex(Me._CellB_2, CType(2, Short))
        Me._CellB_2.Location = New System.Drawing.Point(24, 32)
        Me._CellB_2.MaxLength = 2
        Me._CellB_2.Name = "_CellB_2"
        Me._CellB_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellB_2.Size = New System.Drawing.Size(21, 26)
        Me._CellB_2.TabIndex = 6
        Me._CellB_2.Text = "1"
        Me._CellB_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellC_2
        '
        Me._CellC_2.AcceptsReturn = True
        Me._CellC_2.BackColor = System.Drawing.SystemColors.Window
        Me._CellC_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellC_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellC_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellC.SetIndex(Me._CellC_2, CType(2, Short))
        Me._CellC_2.Location = New System.Drawing.Point(46, 32)
        Me._CellC_2.MaxLength = 2
        Me._CellC_2.Name = "_CellC_2"
        Me._CellC_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellC_2.Size = New System.Drawing.Size(21, 26)
        Me._CellC_2.TabIndex = 7
        Me._CellC_2.Text = "1"
        Me._CellC_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellA_3
        '
        Me._CellA_3.AcceptsReturn = True
        Me._CellA_3.BackColor = System.Drawing.SystemColors.Window
        Me._CellA_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellA_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellA_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellA.SetIndex(Me._CellA_3, CType(3, Short))
        Me._CellA_3.Location = New System.Drawing.Point(2, 56)
        Me._CellA_3.MaxLength = 2
        Me._CellA_3.Name = "_CellA_3"
        Me._CellA_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellA_3.Size = New System.Drawing.Size(21, 26)
        Me._CellA_3.TabIndex = 8
        Me._CellA_3.Text = "1"
        Me._CellA_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellB_3
        '
        Me._CellB_3.AcceptsReturn = True
        Me._CellB_3.BackColor = System.Drawing.SystemColors.Window
        Me._CellB_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellB_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellB_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellB.SetIndex(Me._CellB_3, CType(3, Short))
        Me._CellB_3.Location = New System.Drawing.Point(24, 56)
        Me._CellB_3.MaxLength = 2
        Me._CellB_3.Name = "_CellB_3"
        Me._CellB_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellB_3.Size = New System.Drawing.Size(21, 26)
        Me._CellB_3.TabIndex = 9
        Me._CellB_3.Text = "1"
        Me._CellB_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_CellC_3
        '
        Me._CellC_3.AcceptsReturn = True
        Me._CellC_3.BackColor = System.Drawing.SystemColors.Window
        Me._CellC_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._CellC_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._CellC_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CellC.SetIndex(Me._CellC_3, CType(3, Short))
        Me._CellC_3.Location = New System.Drawing.Point(46, 56)
        Me._CellC_3.MaxLength = 2
        Me._CellC_3.Name = "_CellC_3"
        Me._CellC_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._CellC_3.Size = New System.Drawing.Size(21, 26)
        Me._CellC_3.TabIndex = 10
        Me._CellC_3.Text = "1"
        Me._CellC_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SudokuForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(441, 532)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Invoer)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Start)
        Me.Controls.Add(Me.Oplossing)
        Me.Controls.Add(Me._Sudoku_0)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(50, 50)
        Me.Name = "SudokuForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Sudoku Blad"
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Invoer.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Start.ResumeLayout(False)
        Me.Oplossing.ResumeLayout(False)
        Me.Oplossing.PerformLayout()
        Me._Sudoku_0.ResumeLayout(False)
        Me._BlokP_2.ResumeLayout(False)
        Me._BlokP_2.PerformLayout()
        Me._BlokP_1.ResumeLayout(False)
        Me._BlokP_1.PerformLayout()
        Me._BlokW_0.ResumeLayout(False)
        Me._BlokW_0.PerformLayout()
        Me._BlokS_0.ResumeLayout(False)
        Me._BlokS_0.PerformLayout()
        Me._BlokR_0.ResumeLayout(False)
        Me._BlokR_0.PerformLayout()
        Me._BlokQ_0.ResumeLayout(False)
        Me._BlokQ_0.PerformLayout()
        Me._BlokX_0.ResumeLayout(False)
        Me._BlokX_0.PerformLayout()
        Me._BlokV_0.ResumeLayout(False)
        Me._BlokV_0.PerformLayout()
        Me._BlokP_0.ResumeLayout(False)
        Me._BlokP_0.PerformLayout()
        CType(Me.BlokP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlokQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlokR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlokS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlokV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlokW, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlokX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CellI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oplos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sudoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
