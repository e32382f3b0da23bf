<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.btnAspectCalc = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAspectID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAspectWD = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAspectAR = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnAspectClear = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtInnerIDIn = New System.Windows.Forms.TextBox()
        Me.btnInnerClear = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtInnerID = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnInnerCalc = New System.Windows.Forms.Button()
        Me.txtInnerAR = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtInnerWD = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtWireWDIn = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnWireClear = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtWireWD = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnWireCalc = New System.Windows.Forms.Button()
        Me.txtWireAR = New System.Windows.Forms.TextBox()
        Me.txtWireID = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblFractionDecimal = New System.Windows.Forms.Label()
        Me.txtFractionBottom = New System.Windows.Forms.TextBox()
        Me.txtFractionTop = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.btnClearFraction = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnCalcFraction = New System.Windows.Forms.Button()
        Me.lblFractionDecimalMM = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cboWireSize = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblWireSizeMM = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblWireSizeIN = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboWireStandard = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblWireSizeStandardMM = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.lblWireSizeStandardIn = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAspectCalc
        '
        Me.btnAspectCalc.Location = New System.Drawing.Point(42, 165)
        Me.btnAspectCalc.Name = "btnAspectCalc"
        Me.btnAspectCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnAspectCalc.TabIndex = 2
        Me.btnAspectCalc.Text = "Calculate"
        Me.btnAspectCalc.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Inner Diameter:"
        '
        'txtAspectID
        '
        Me.txtAspectID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAspectID.Location = New System.Drawing.Point(119, 33)
        Me.txtAspectID.Name = "txtAspectID"
        Me.txtAspectID.Size = New System.Drawing.Size(70, 22)
        Me.txtAspectID.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(21, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 16)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Wire Diameter:"
        '
        'txtAspectWD
        '
        Me.txtAspectWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAspectWD.Location = New System.Drawing.Point(119, 69)
        Me.txtAspectWD.Name = "txtAspectWD"
        Me.txtAspectWD.Size = New System.Drawing.Size(70, 22)
        Me.txtAspectWD.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(21, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Aspect Ratio ="
        '
        'txtAspectAR
        '
        Me.txtAspectAR.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtAspectAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAspectAR.Location = New System.Drawing.Point(119, 112)
        Me.txtAspectAR.Name = "txtAspectAR"
        Me.txtAspectAR.ReadOnly = True
        Me.txtAspectAR.Size = New System.Drawing.Size(70, 22)
        Me.txtAspectAR.TabIndex = 7
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.btnAspectClear)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtAspectAR)
        Me.GroupBox1.Controls.Add(Me.btnAspectCalc)
        Me.GroupBox1.Controls.Add(Me.txtAspectID)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtAspectWD)
        Me.GroupBox1.Location = New System.Drawing.Point(257, 225)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(253, 201)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Find Aspect Ratio"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(195, 36)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 16)
        Me.Label28.TabIndex = 20
        Me.Label28.Text = "mm"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(195, 72)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(30, 16)
        Me.Label27.TabIndex = 19
        Me.Label27.Text = "mm"
        '
        'btnAspectClear
        '
        Me.btnAspectClear.Location = New System.Drawing.Point(138, 165)
        Me.btnAspectClear.Name = "btnAspectClear"
        Me.btnAspectClear.Size = New System.Drawing.Size(75, 23)
        Me.btnAspectClear.TabIndex = 3
        Me.btnAspectClear.Text = "Clear"
        Me.btnAspectClear.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txtInnerIDIn)
        Me.GroupBox2.Controls.Add(Me.btnInnerClear)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtInnerID)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.btnInnerCalc)
        Me.GroupBox2.Controls.Add(Me.txtInnerAR)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.txtInnerWD)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 225)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(239, 201)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Find Inner Diameter"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(188, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 16)
        Me.Label21.TabIndex = 18
        Me.Label21.Text = "mm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(188, 128)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(47, 16)
        Me.Label17.TabIndex = 17
        Me.Label17.Text = "inches"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(188, 97)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 16)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "mm"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 16)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "Inner Diameter ="
        '
        'txtInnerIDIn
        '
        Me.txtInnerIDIn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtInnerIDIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInnerIDIn.Location = New System.Drawing.Point(112, 125)
        Me.txtInnerIDIn.Name = "txtInnerIDIn"
        Me.txtInnerIDIn.ReadOnly = True
        Me.txtInnerIDIn.Size = New System.Drawing.Size(70, 22)
        Me.txtInnerIDIn.TabIndex = 11
        '
        'btnInnerClear
        '
        Me.btnInnerClear.Location = New System.Drawing.Point(127, 165)
        Me.btnInnerClear.Name = "btnInnerClear"
        Me.btnInnerClear.Size = New System.Drawing.Size(75, 23)
        Me.btnInnerClear.TabIndex = 3
        Me.btnInnerClear.Text = "Clear"
        Me.btnInnerClear.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Inner Diameter ="
        '
        'txtInnerID
        '
        Me.txtInnerID.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtInnerID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInnerID.Location = New System.Drawing.Point(112, 95)
        Me.txtInnerID.Name = "txtInnerID"
        Me.txtInnerID.ReadOnly = True
        Me.txtInnerID.Size = New System.Drawing.Size(70, 22)
        Me.txtInnerID.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 23)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Aspect Ratio:"
        '
        'btnInnerCalc
        '
        Me.btnInnerCalc.Location = New System.Drawing.Point(31, 165)
        Me.btnInnerCalc.Name = "btnInnerCalc"
        Me.btnInnerCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnInnerCalc.TabIndex = 2
        Me.btnInnerCalc.Text = "Calculate"
        Me.btnInnerCalc.UseVisualStyleBackColor = True
        '
        'txtInnerAR
        '
        Me.txtInnerAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInnerAR.Location = New System.Drawing.Point(112, 20)
        Me.txtInnerAR.Name = "txtInnerAR"
        Me.txtInnerAR.Size = New System.Drawing.Size(70, 22)
        Me.txtInnerAR.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(97, 16)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Wire Diameter:"
        '
        'txtInnerWD
        '
        Me.txtInnerWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInnerWD.Location = New System.Drawing.Point(112, 53)
        Me.txtInnerWD.Name = "txtInnerWD"
        Me.txtInnerWD.Size = New System.Drawing.Size(70, 22)
        Me.txtInnerWD.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.txtWireWDIn)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.btnWireClear)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtWireWD)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.btnWireCalc)
        Me.GroupBox3.Controls.Add(Me.txtWireAR)
        Me.GroupBox3.Controls.Add(Me.txtWireID)
        Me.GroupBox3.Location = New System.Drawing.Point(523, 225)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(248, 201)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Find Wire Diameter"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(192, 56)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(30, 16)
        Me.Label29.TabIndex = 21
        Me.Label29.Text = "mm"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(192, 128)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "inches"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(192, 97)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 16)
        Me.Label16.TabIndex = 14
        Me.Label16.Text = "mm"
        '
        'txtWireWDIn
        '
        Me.txtWireWDIn.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtWireWDIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWireWDIn.Location = New System.Drawing.Point(116, 125)
        Me.txtWireWDIn.Name = "txtWireWDIn"
        Me.txtWireWDIn.ReadOnly = True
        Me.txtWireWDIn.Size = New System.Drawing.Size(70, 22)
        Me.txtWireWDIn.TabIndex = 11
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 128)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 16)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Wire Diameter ="
        '
        'btnWireClear
        '
        Me.btnWireClear.Location = New System.Drawing.Point(142, 166)
        Me.btnWireClear.Name = "btnWireClear"
        Me.btnWireClear.Size = New System.Drawing.Size(75, 23)
        Me.btnWireClear.TabIndex = 3
        Me.btnWireClear.Text = "Clear"
        Me.btnWireClear.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(98, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Inner Diameter:"
        '
        'txtWireWD
        '
        Me.txtWireWD.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtWireWD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWireWD.Location = New System.Drawing.Point(116, 95)
        Me.txtWireWD.Name = "txtWireWD"
        Me.txtWireWD.ReadOnly = True
        Me.txtWireWD.Size = New System.Drawing.Size(70, 22)
        Me.txtWireWD.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Aspect Ratio:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Wire Diameter ="
        '
        'btnWireCalc
        '
        Me.btnWireCalc.Location = New System.Drawing.Point(46, 166)
        Me.btnWireCalc.Name = "btnWireCalc"
        Me.btnWireCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnWireCalc.TabIndex = 2
        Me.btnWireCalc.Text = "Calculate"
        Me.btnWireCalc.UseVisualStyleBackColor = True
        '
        'txtWireAR
        '
        Me.txtWireAR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWireAR.Location = New System.Drawing.Point(116, 20)
        Me.txtWireAR.Name = "txtWireAR"
        Me.txtWireAR.Size = New System.Drawing.Size(70, 22)
        Me.txtWireAR.TabIndex = 0
        '
        'txtWireID
        '
        Me.txtWireID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWireID.Location = New System.Drawing.Point(116, 53)
        Me.txtWireID.Name = "txtWireID"
        Me.txtWireID.Size = New System.Drawing.Size(70, 22)
        Me.txtWireID.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(173, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 16)
        Me.Label20.TabIndex = 25
        Me.Label20.Text = "inches"
        '
        'lblFractionDecimal
        '
        Me.lblFractionDecimal.BackColor = System.Drawing.Color.White
        Me.lblFractionDecimal.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFractionDecimal.Location = New System.Drawing.Point(95, 48)
        Me.lblFractionDecimal.Name = "lblFractionDecimal"
        Me.lblFractionDecimal.Size = New System.Drawing.Size(72, 20)
        Me.lblFractionDecimal.TabIndex = 23
        Me.lblFractionDecimal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtFractionBottom
        '
        Me.txtFractionBottom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFractionBottom.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFractionBottom.Location = New System.Drawing.Point(29, 48)
        Me.txtFractionBottom.Name = "txtFractionBottom"
        Me.txtFractionBottom.Size = New System.Drawing.Size(35, 15)
        Me.txtFractionBottom.TabIndex = 21
        Me.txtFractionBottom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFractionTop
        '
        Me.txtFractionTop.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFractionTop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFractionTop.Location = New System.Drawing.Point(28, 25)
        Me.txtFractionTop.Name = "txtFractionTop"
        Me.txtFractionTop.Size = New System.Drawing.Size(35, 15)
        Me.txtFractionTop.TabIndex = 20
        Me.txtFractionTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(29, 29)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 16)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "____"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(23, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 55)
        Me.Label23.TabIndex = 26
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnClearFraction)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.btnCalcFraction)
        Me.GroupBox4.Controls.Add(Me.txtFractionTop)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.lblFractionDecimalMM)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.lblFractionDecimal)
        Me.GroupBox4.Controls.Add(Me.txtFractionBottom)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Location = New System.Drawing.Point(332, 129)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(343, 79)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Fraction to Decimal"
        '
        'btnClearFraction
        '
        Me.btnClearFraction.Location = New System.Drawing.Point(244, 48)
        Me.btnClearFraction.Name = "btnClearFraction"
        Me.btnClearFraction.Size = New System.Drawing.Size(75, 23)
        Me.btnClearFraction.TabIndex = 3
        Me.btnClearFraction.Text = "Clear"
        Me.btnClearFraction.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(173, 21)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(30, 16)
        Me.Label24.TabIndex = 28
        Me.Label24.Text = "mm"
        '
        'btnCalcFraction
        '
        Me.btnCalcFraction.Location = New System.Drawing.Point(244, 17)
        Me.btnCalcFraction.Name = "btnCalcFraction"
        Me.btnCalcFraction.Size = New System.Drawing.Size(75, 23)
        Me.btnCalcFraction.TabIndex = 2
        Me.btnCalcFraction.Text = "Calculate"
        Me.btnCalcFraction.UseVisualStyleBackColor = True
        '
        'lblFractionDecimalMM
        '
        Me.lblFractionDecimalMM.BackColor = System.Drawing.Color.White
        Me.lblFractionDecimalMM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFractionDecimalMM.Location = New System.Drawing.Point(95, 20)
        Me.lblFractionDecimalMM.Name = "lblFractionDecimalMM"
        Me.lblFractionDecimalMM.Size = New System.Drawing.Size(72, 20)
        Me.lblFractionDecimalMM.TabIndex = 27
        Me.lblFractionDecimalMM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.lblWireSizeStandardMM)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.lblWireSizeStandardIn)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.cboWireStandard)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.cboWireSize)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.lblWireSizeMM)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.lblWireSizeIN)
        Me.GroupBox5.Location = New System.Drawing.Point(275, 22)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(465, 79)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Wire Diameter"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 20)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 16)
        Me.Label26.TabIndex = 30
        Me.Label26.Text = "Wire Size (AWG):"
        '
        'cboWireSize
        '
        Me.cboWireSize.FormattingEnabled = True
        Me.cboWireSize.Items.AddRange(New Object() {"10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28"})
        Me.cboWireSize.Location = New System.Drawing.Point(125, 19)
        Me.cboWireSize.Name = "cboWireSize"
        Me.cboWireSize.Size = New System.Drawing.Size(69, 21)
        Me.cboWireSize.TabIndex = 29
        Me.cboWireSize.Text = "10"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(291, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 16)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "mm"
        '
        'lblWireSizeMM
        '
        Me.lblWireSizeMM.BackColor = System.Drawing.Color.White
        Me.lblWireSizeMM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWireSizeMM.Location = New System.Drawing.Point(213, 20)
        Me.lblWireSizeMM.Name = "lblWireSizeMM"
        Me.lblWireSizeMM.Size = New System.Drawing.Size(72, 20)
        Me.lblWireSizeMM.TabIndex = 27
        Me.lblWireSizeMM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(406, 22)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(46, 16)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "inches"
        '
        'lblWireSizeIN
        '
        Me.lblWireSizeIN.BackColor = System.Drawing.Color.White
        Me.lblWireSizeIN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWireSizeIN.Location = New System.Drawing.Point(328, 20)
        Me.lblWireSizeIN.Name = "lblWireSizeIN"
        Me.lblWireSizeIN.Size = New System.Drawing.Size(72, 20)
        Me.lblWireSizeIN.TabIndex = 23
        Me.lblWireSizeIN.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Chailmail_Ring_Aspect_Ratio.My.Resources.Resources.ring
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(218, 207)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(113, 16)
        Me.Label10.TabIndex = 32
        Me.Label10.Text = "Wire Size (SWG):"
        '
        'cboWireStandard
        '
        Me.cboWireStandard.FormattingEnabled = True
        Me.cboWireStandard.Items.AddRange(New Object() {"10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28"})
        Me.cboWireStandard.Location = New System.Drawing.Point(125, 48)
        Me.cboWireStandard.Name = "cboWireStandard"
        Me.cboWireStandard.Size = New System.Drawing.Size(69, 21)
        Me.cboWireStandard.TabIndex = 31
        Me.cboWireStandard.Text = "10"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(291, 50)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(30, 16)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "mm"
        '
        'lblWireSizeStandardMM
        '
        Me.lblWireSizeStandardMM.BackColor = System.Drawing.Color.White
        Me.lblWireSizeStandardMM.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWireSizeStandardMM.Location = New System.Drawing.Point(213, 49)
        Me.lblWireSizeStandardMM.Name = "lblWireSizeStandardMM"
        Me.lblWireSizeStandardMM.Size = New System.Drawing.Size(72, 20)
        Me.lblWireSizeStandardMM.TabIndex = 35
        Me.lblWireSizeStandardMM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(406, 51)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 16)
        Me.Label30.TabIndex = 34
        Me.Label30.Text = "inches"
        '
        'lblWireSizeStandardIn
        '
        Me.lblWireSizeStandardIn.BackColor = System.Drawing.Color.White
        Me.lblWireSizeStandardIn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWireSizeStandardIn.Location = New System.Drawing.Point(328, 49)
        Me.lblWireSizeStandardIn.Name = "lblWireSizeStandardIn"
        Me.lblWireSizeStandardIn.Size = New System.Drawing.Size(72, 20)
        Me.lblWireSizeStandardIn.TabIndex = 33
        Me.lblWireSizeStandardIn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(782, 434)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chainmail Ring Aspect Ratio Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnAspectCalc As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAspectID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtAspectWD As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAspectAR As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAspectClear As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnInnerClear As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtInnerID As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnInnerCalc As System.Windows.Forms.Button
    Friend WithEvents txtInnerAR As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtInnerWD As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnWireClear As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtWireWD As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnWireCalc As System.Windows.Forms.Button
    Friend WithEvents txtWireAR As System.Windows.Forms.TextBox
    Friend WithEvents txtWireID As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtInnerIDIn As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtWireWDIn As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblFractionDecimal As System.Windows.Forms.Label
    Friend WithEvents txtFractionBottom As System.Windows.Forms.TextBox
    Friend WithEvents txtFractionTop As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClearFraction As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents btnCalcFraction As System.Windows.Forms.Button
    Friend WithEvents lblFractionDecimalMM As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents cboWireSize As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblWireSizeMM As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblWireSizeIN As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboWireStandard As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblWireSizeStandardMM As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblWireSizeStandardIn As System.Windows.Forms.Label

End Class
