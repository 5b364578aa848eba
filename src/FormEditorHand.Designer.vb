<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEditorHand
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEditorHand))
        Me.Model1 = New System.Windows.Forms.Timer(Me.components)
        Me.Model2 = New System.Windows.Forms.Timer(Me.components)
        Me.Model3 = New System.Windows.Forms.Timer(Me.components)
        Me.Model4 = New System.Windows.Forms.Timer(Me.components)
        Me.Model5 = New System.Windows.Forms.Timer(Me.components)
        Me.Model6 = New System.Windows.Forms.Timer(Me.components)
        Me.Model7 = New System.Windows.Forms.Timer(Me.components)
        Me.Model8 = New System.Windows.Forms.Timer(Me.components)
        Me.ModelAll = New System.Windows.Forms.Timer(Me.components)
        Me.ReadModel = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ModelOLD = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Model = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.C4H = New System.Windows.Forms.CheckBox()
        Me.C4G = New System.Windows.Forms.CheckBox()
        Me.C4F = New System.Windows.Forms.CheckBox()
        Me.C4E = New System.Windows.Forms.CheckBox()
        Me.C4D = New System.Windows.Forms.CheckBox()
        Me.C4C = New System.Windows.Forms.CheckBox()
        Me.C4B = New System.Windows.Forms.CheckBox()
        Me.C4A = New System.Windows.Forms.CheckBox()
        Me.C3H = New System.Windows.Forms.CheckBox()
        Me.C3G = New System.Windows.Forms.CheckBox()
        Me.C3F = New System.Windows.Forms.CheckBox()
        Me.C3E = New System.Windows.Forms.CheckBox()
        Me.C3D = New System.Windows.Forms.CheckBox()
        Me.C3C = New System.Windows.Forms.CheckBox()
        Me.C3B = New System.Windows.Forms.CheckBox()
        Me.C3A = New System.Windows.Forms.CheckBox()
        Me.C2H = New System.Windows.Forms.CheckBox()
        Me.C2G = New System.Windows.Forms.CheckBox()
        Me.C2F = New System.Windows.Forms.CheckBox()
        Me.C2E = New System.Windows.Forms.CheckBox()
        Me.C2D = New System.Windows.Forms.CheckBox()
        Me.C2C = New System.Windows.Forms.CheckBox()
        Me.C2B = New System.Windows.Forms.CheckBox()
        Me.C2A = New System.Windows.Forms.CheckBox()
        Me.C1H = New System.Windows.Forms.CheckBox()
        Me.C1G = New System.Windows.Forms.CheckBox()
        Me.C1A = New System.Windows.Forms.CheckBox()
        Me.C1F = New System.Windows.Forms.CheckBox()
        Me.C1E = New System.Windows.Forms.CheckBox()
        Me.C1D = New System.Windows.Forms.CheckBox()
        Me.C1C = New System.Windows.Forms.CheckBox()
        Me.C1B = New System.Windows.Forms.CheckBox()
        Me.Count1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.M8 = New System.Windows.Forms.TextBox()
        Me.M7 = New System.Windows.Forms.TextBox()
        Me.M6 = New System.Windows.Forms.TextBox()
        Me.M5 = New System.Windows.Forms.TextBox()
        Me.M4 = New System.Windows.Forms.TextBox()
        Me.M3 = New System.Windows.Forms.TextBox()
        Me.M2 = New System.Windows.Forms.TextBox()
        Me.M1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Model1
        '
        '
        'Model2
        '
        '
        'Model3
        '
        '
        'Model4
        '
        '
        'Model5
        '
        '
        'Model6
        '
        '
        'Model7
        '
        '
        'Model8
        '
        '
        'ModelAll
        '
        '
        'ReadModel
        '
        Me.ReadModel.Enabled = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(523, 274)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 109
        Me.Label2.Text = "824; 274"
        Me.Label2.Visible = False
        '
        'ModelOLD
        '
        Me.ModelOLD.Location = New System.Drawing.Point(417, 271)
        Me.ModelOLD.Name = "ModelOLD"
        Me.ModelOLD.Size = New System.Drawing.Size(100, 20)
        Me.ModelOLD.TabIndex = 108
        Me.ModelOLD.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(322, 274)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 107
        Me.Label1.Text = "Flags   1   2   4   8"
        Me.Label1.Visible = False
        '
        'Model
        '
        Me.Model.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Model.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Model.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Model.Location = New System.Drawing.Point(163, 5)
        Me.Model.Name = "Model"
        Me.Model.ReadOnly = True
        Me.Model.Size = New System.Drawing.Size(313, 22)
        Me.Model.TabIndex = 106
        Me.Model.Text = "00000000"
        Me.Model.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.C4H)
        Me.GroupBox1.Controls.Add(Me.C4G)
        Me.GroupBox1.Controls.Add(Me.C4F)
        Me.GroupBox1.Controls.Add(Me.C4E)
        Me.GroupBox1.Controls.Add(Me.C4D)
        Me.GroupBox1.Controls.Add(Me.C4C)
        Me.GroupBox1.Controls.Add(Me.C4B)
        Me.GroupBox1.Controls.Add(Me.C4A)
        Me.GroupBox1.Controls.Add(Me.C3H)
        Me.GroupBox1.Controls.Add(Me.C3G)
        Me.GroupBox1.Controls.Add(Me.C3F)
        Me.GroupBox1.Controls.Add(Me.C3E)
        Me.GroupBox1.Controls.Add(Me.C3D)
        Me.GroupBox1.Controls.Add(Me.C3C)
        Me.GroupBox1.Controls.Add(Me.C3B)
        Me.GroupBox1.Controls.Add(Me.C3A)
        Me.GroupBox1.Controls.Add(Me.C2H)
        Me.GroupBox1.Controls.Add(Me.C2G)
        Me.GroupBox1.Controls.Add(Me.C2F)
        Me.GroupBox1.Controls.Add(Me.C2E)
        Me.GroupBox1.Controls.Add(Me.C2D)
        Me.GroupBox1.Controls.Add(Me.C2C)
        Me.GroupBox1.Controls.Add(Me.C2B)
        Me.GroupBox1.Controls.Add(Me.C2A)
        Me.GroupBox1.Controls.Add(Me.C1H)
        Me.GroupBox1.Controls.Add(Me.C1G)
        Me.GroupBox1.Controls.Add(Me.C1A)
        Me.GroupBox1.Controls.Add(Me.C1F)
        Me.GroupBox1.Controls.Add(Me.C1E)
        Me.GroupBox1.Controls.Add(Me.C1D)
        Me.GroupBox1.Controls.Add(Me.C1C)
        Me.GroupBox1.Controls.Add(Me.C1B)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 201)
        Me.GroupBox1.TabIndex = 105
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Handling Flags"
        '
        'C4H
        '
        Me.C4H.AutoSize = True
        Me.C4H.Enabled = False
        Me.C4H.Location = New System.Drawing.Point(471, 180)
        Me.C4H.Name = "C4H"
        Me.C4H.Size = New System.Drawing.Size(46, 17)
        Me.C4H.TabIndex = 63
        Me.C4H.Text = "N/A"
        Me.C4H.UseVisualStyleBackColor = True
        '
        'C4G
        '
        Me.C4G.AutoSize = True
        Me.C4G.Enabled = False
        Me.C4G.Location = New System.Drawing.Point(471, 157)
        Me.C4G.Name = "C4G"
        Me.C4G.Size = New System.Drawing.Size(46, 17)
        Me.C4G.TabIndex = 62
        Me.C4G.Text = "N/A"
        Me.C4G.UseVisualStyleBackColor = True
        '
        'C4F
        '
        Me.C4F.AutoSize = True
        Me.C4F.Location = New System.Drawing.Point(471, 134)
        Me.C4F.Name = "C4F"
        Me.C4F.Size = New System.Drawing.Size(157, 17)
        Me.C4F.TabIndex = 61
        Me.C4F.Text = "PROC_REARWHEEL_1ST"
        Me.C4F.UseVisualStyleBackColor = True
        '
        'C4E
        '
        Me.C4E.AutoSize = True
        Me.C4E.Location = New System.Drawing.Point(471, 111)
        Me.C4E.Name = "C4E"
        Me.C4E.Size = New System.Drawing.Size(80, 17)
        Me.C4E.TabIndex = 60
        Me.C4E.Text = "NOS_INST"
        Me.C4E.UseVisualStyleBackColor = True
        '
        'C4D
        '
        Me.C4D.AutoSize = True
        Me.C4D.Location = New System.Drawing.Point(471, 88)
        Me.C4D.Name = "C4D"
        Me.C4D.Size = New System.Drawing.Size(120, 17)
        Me.C4D.TabIndex = 59
        Me.C4D.Text = "WHEEL_R_WIDE2"
        Me.C4D.UseVisualStyleBackColor = True
        '
        'C4C
        '
        Me.C4C.AutoSize = True
        Me.C4C.Location = New System.Drawing.Point(471, 65)
        Me.C4C.Name = "C4C"
        Me.C4C.Size = New System.Drawing.Size(118, 17)
        Me.C4C.TabIndex = 58
        Me.C4C.Text = "WHEEL_F_WIDE2"
        Me.C4C.UseVisualStyleBackColor = True
        '
        'C4B
        '
        Me.C4B.AutoSize = True
        Me.C4B.Location = New System.Drawing.Point(471, 42)
        Me.C4B.Name = "C4B"
        Me.C4B.Size = New System.Drawing.Size(116, 17)
        Me.C4B.TabIndex = 57
        Me.C4B.Text = "ALT_STEER_OPT"
        Me.C4B.UseVisualStyleBackColor = True
        '
        'C4A
        '
        Me.C4A.AutoSize = True
        Me.C4A.Location = New System.Drawing.Point(471, 19)
        Me.C4A.Name = "C4A"
        Me.C4A.Size = New System.Drawing.Size(148, 17)
        Me.C4A.TabIndex = 56
        Me.C4A.Text = "NPC_NEUTRAL_HANDL"
        Me.C4A.UseVisualStyleBackColor = True
        '
        'C3H
        '
        Me.C3H.AutoSize = True
        Me.C3H.Enabled = False
        Me.C3H.Location = New System.Drawing.Point(316, 180)
        Me.C3H.Name = "C3H"
        Me.C3H.Size = New System.Drawing.Size(46, 17)
        Me.C3H.TabIndex = 55
        Me.C3H.Text = "N/A"
        Me.C3H.UseVisualStyleBackColor = True
        '
        'C3G
        '
        Me.C3G.AutoSize = True
        Me.C3G.Location = New System.Drawing.Point(316, 157)
        Me.C3G.Name = "C3G"
        Me.C3G.Size = New System.Drawing.Size(112, 17)
        Me.C3G.TabIndex = 54
        Me.C3G.Text = "STREET_RACER"
        Me.C3G.UseVisualStyleBackColor = True
        '
        'C3F
        '
        Me.C3F.AutoSize = True
        Me.C3F.Location = New System.Drawing.Point(316, 134)
        Me.C3F.Name = "C3F"
        Me.C3F.Size = New System.Drawing.Size(123, 17)
        Me.C3F.TabIndex = 53
        Me.C3F.Text = "HALOGEN_LIGHTS"
        Me.C3F.UseVisualStyleBackColor = True
        '
        'C3E
        '
        Me.C3E.AutoSize = True
        Me.C3E.Location = New System.Drawing.Point(316, 111)
        Me.C3E.Name = "C3E"
        Me.C3E.Size = New System.Drawing.Size(125, 17)
        Me.C3E.TabIndex = 52
        Me.C3E.Text = "HYDRAULIC_NONE"
        Me.C3E.UseVisualStyleBackColor = True
        '
        'C3D
        '
        Me.C3D.AutoSize = True
        Me.C3D.Location = New System.Drawing.Point(316, 88)
        Me.C3D.Name = "C3D"
        Me.C3D.Size = New System.Drawing.Size(114, 17)
        Me.C3D.TabIndex = 51
        Me.C3D.Text = "WHEEL_R_WIDE"
        Me.C3D.UseVisualStyleBackColor = True
        '
        'C3C
        '
        Me.C3C.AutoSize = True
        Me.C3C.Location = New System.Drawing.Point(316, 65)
        Me.C3C.Name = "C3C"
        Me.C3C.Size = New System.Drawing.Size(112, 17)
        Me.C3C.TabIndex = 50
        Me.C3C.Text = "WHEEL_F_WIDE"
        Me.C3C.UseVisualStyleBackColor = True
        '
        'C3B
        '
        Me.C3B.AutoSize = True
        Me.C3B.Location = New System.Drawing.Point(316, 42)
        Me.C3B.Name = "C3B"
        Me.C3B.Size = New System.Drawing.Size(158, 17)
        Me.C3B.TabIndex = 49
        Me.C3B.Text = "HB_REARWHEEL_STEER"
        Me.C3B.UseVisualStyleBackColor = True
        '
        'C3A
        '
        Me.C3A.AutoSize = True
        Me.C3A.Location = New System.Drawing.Point(316, 19)
        Me.C3A.Name = "C3A"
        Me.C3A.Size = New System.Drawing.Size(113, 17)
        Me.C3A.TabIndex = 48
        Me.C3A.Text = "NPC_ANTI_ROLL"
        Me.C3A.UseVisualStyleBackColor = True
        '
        'C2H
        '
        Me.C2H.AutoSize = True
        Me.C2H.Location = New System.Drawing.Point(161, 180)
        Me.C2H.Name = "C2H"
        Me.C2H.Size = New System.Drawing.Size(100, 17)
        Me.C2H.TabIndex = 47
        Me.C2H.Text = "OLD_PHYSICS"
        Me.C2H.UseVisualStyleBackColor = True
        '
        'C2G
        '
        Me.C2G.AutoSize = True
        Me.C2G.Location = New System.Drawing.Point(161, 157)
        Me.C2G.Name = "C2G"
        Me.C2G.Size = New System.Drawing.Size(91, 17)
        Me.C2G.TabIndex = 46
        Me.C2G.Text = "LOW_RIDER"
        Me.C2G.UseVisualStyleBackColor = True
        '
        'C2F
        '
        Me.C2F.AutoSize = True
        Me.C2F.Location = New System.Drawing.Point(161, 134)
        Me.C2F.Name = "C2F"
        Me.C2F.Size = New System.Drawing.Size(129, 17)
        Me.C2F.TabIndex = 45
        Me.C2F.Text = "OFFROAD_ABILITY2"
        Me.C2F.UseVisualStyleBackColor = True
        '
        'C2E
        '
        Me.C2E.AutoSize = True
        Me.C2E.Location = New System.Drawing.Point(161, 111)
        Me.C2E.Name = "C2E"
        Me.C2E.Size = New System.Drawing.Size(119, 17)
        Me.C2E.TabIndex = 44
        Me.C2E.Text = "HYDRAULIC_INST"
        Me.C2E.UseVisualStyleBackColor = True
        '
        'C2D
        '
        Me.C2D.AutoSize = True
        Me.C2D.Location = New System.Drawing.Point(161, 88)
        Me.C2D.Name = "C2D"
        Me.C2D.Size = New System.Drawing.Size(135, 17)
        Me.C2D.TabIndex = 43
        Me.C2D.Text = "WHEEL_R_NARROW"
        Me.C2D.UseVisualStyleBackColor = True
        '
        'C2C
        '
        Me.C2C.AutoSize = True
        Me.C2C.Location = New System.Drawing.Point(161, 65)
        Me.C2C.Name = "C2C"
        Me.C2C.Size = New System.Drawing.Size(133, 17)
        Me.C2C.TabIndex = 42
        Me.C2C.Text = "WHEEL_F_NARROW"
        Me.C2C.UseVisualStyleBackColor = True
        '
        'C2B
        '
        Me.C2B.AutoSize = True
        Me.C2B.Location = New System.Drawing.Point(161, 42)
        Me.C2B.Name = "C2B"
        Me.C2B.Size = New System.Drawing.Size(144, 17)
        Me.C2B.TabIndex = 41
        Me.C2B.Text = "STEER_REARWHEELS"
        Me.C2B.UseVisualStyleBackColor = True
        '
        'C2A
        '
        Me.C2A.AutoSize = True
        Me.C2A.Location = New System.Drawing.Point(161, 19)
        Me.C2A.Name = "C2A"
        Me.C2A.Size = New System.Drawing.Size(46, 17)
        Me.C2A.TabIndex = 40
        Me.C2A.Text = "N/A"
        Me.C2A.UseVisualStyleBackColor = True
        '
        'C1H
        '
        Me.C1H.AutoSize = True
        Me.C1H.Location = New System.Drawing.Point(6, 180)
        Me.C1H.Name = "C1H"
        Me.C1H.Size = New System.Drawing.Size(134, 17)
        Me.C1H.TabIndex = 39
        Me.C1H.Text = "SWINGING_CHASSIS"
        Me.C1H.UseVisualStyleBackColor = True
        '
        'C1G
        '
        Me.C1G.AutoSize = True
        Me.C1G.Location = New System.Drawing.Point(6, 157)
        Me.C1G.Name = "C1G"
        Me.C1G.Size = New System.Drawing.Size(125, 17)
        Me.C1G.TabIndex = 38
        Me.C1G.Text = "USE_MAXSP_LIMIT"
        Me.C1G.UseVisualStyleBackColor = True
        '
        'C1A
        '
        Me.C1A.AutoSize = True
        Me.C1A.Location = New System.Drawing.Point(7, 19)
        Me.C1A.Name = "C1A"
        Me.C1A.Size = New System.Drawing.Size(140, 17)
        Me.C1A.TabIndex = 32
        Me.C1A.Text = "SMOOTH_COMPRESN"
        Me.C1A.UseVisualStyleBackColor = True
        '
        'C1F
        '
        Me.C1F.AutoSize = True
        Me.C1F.Location = New System.Drawing.Point(6, 134)
        Me.C1F.Name = "C1F"
        Me.C1F.Size = New System.Drawing.Size(123, 17)
        Me.C1F.TabIndex = 37
        Me.C1F.Text = "OFFROAD_ABILITY"
        Me.C1F.UseVisualStyleBackColor = True
        '
        'C1E
        '
        Me.C1E.AutoSize = True
        Me.C1E.Location = New System.Drawing.Point(6, 111)
        Me.C1E.Name = "C1E"
        Me.C1E.Size = New System.Drawing.Size(126, 17)
        Me.C1E.TabIndex = 36
        Me.C1E.Text = "HYDRAULIC_GEOM"
        Me.C1E.UseVisualStyleBackColor = True
        '
        'C1D
        '
        Me.C1D.AutoSize = True
        Me.C1D.Location = New System.Drawing.Point(6, 88)
        Me.C1D.Name = "C1D"
        Me.C1D.Size = New System.Drawing.Size(141, 17)
        Me.C1D.TabIndex = 35
        Me.C1D.Text = "WHEEL_R_NARROW2"
        Me.C1D.UseVisualStyleBackColor = True
        '
        'C1C
        '
        Me.C1C.AutoSize = True
        Me.C1C.Location = New System.Drawing.Point(6, 65)
        Me.C1C.Name = "C1C"
        Me.C1C.Size = New System.Drawing.Size(139, 17)
        Me.C1C.TabIndex = 34
        Me.C1C.Text = "WHEEL_F_NARROW2"
        Me.C1C.UseVisualStyleBackColor = True
        '
        'C1B
        '
        Me.C1B.AutoSize = True
        Me.C1B.Location = New System.Drawing.Point(6, 42)
        Me.C1B.Name = "C1B"
        Me.C1B.Size = New System.Drawing.Size(115, 17)
        Me.C1B.TabIndex = 33
        Me.C1B.Text = "NO_HANDBRAKE"
        Me.C1B.UseVisualStyleBackColor = True
        '
        'Count1
        '
        Me.Count1.Location = New System.Drawing.Point(273, 274)
        Me.Count1.Name = "Count1"
        Me.Count1.Size = New System.Drawing.Size(26, 20)
        Me.Count1.TabIndex = 104
        Me.Count1.Text = "0"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(18, 297)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(26, 17)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "H"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label12.Visible = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(50, 297)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(26, 17)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "G"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label11.Visible = False
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(82, 297)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(26, 17)
        Me.Label10.TabIndex = 101
        Me.Label10.Text = "F"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label10.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(114, 297)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 17)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "E"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label9.Visible = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(146, 297)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(26, 17)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "D"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label8.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(178, 297)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(26, 17)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "C"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7.Visible = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(210, 297)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 17)
        Me.Label6.TabIndex = 97
        Me.Label6.Text = "B"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(242, 297)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 17)
        Me.Label5.TabIndex = 96
        Me.Label5.Text = "A"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 258)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Model Flags"
        Me.Label3.Visible = False
        '
        'M8
        '
        Me.M8.Location = New System.Drawing.Point(18, 274)
        Me.M8.Name = "M8"
        Me.M8.Size = New System.Drawing.Size(26, 20)
        Me.M8.TabIndex = 94
        Me.M8.Visible = False
        '
        'M7
        '
        Me.M7.Location = New System.Drawing.Point(50, 274)
        Me.M7.Name = "M7"
        Me.M7.Size = New System.Drawing.Size(26, 20)
        Me.M7.TabIndex = 93
        Me.M7.Visible = False
        '
        'M6
        '
        Me.M6.Location = New System.Drawing.Point(82, 274)
        Me.M6.Name = "M6"
        Me.M6.Size = New System.Drawing.Size(26, 20)
        Me.M6.TabIndex = 92
        Me.M6.Visible = False
        '
        'M5
        '
        Me.M5.Location = New System.Drawing.Point(114, 274)
        Me.M5.Name = "M5"
        Me.M5.Size = New System.Drawing.Size(26, 20)
        Me.M5.TabIndex = 91
        Me.M5.Visible = False
        '
        'M4
        '
        Me.M4.Location = New System.Drawing.Point(146, 274)
        Me.M4.Name = "M4"
        Me.M4.Size = New System.Drawing.Size(26, 20)
        Me.M4.TabIndex = 90
        Me.M4.Visible = False
        '
        'M3
        '
        Me.M3.Location = New System.Drawing.Point(178, 274)
        Me.M3.Name = "M3"
        Me.M3.Size = New System.Drawing.Size(26, 20)
        Me.M3.TabIndex = 89
        Me.M3.Visible = False
        '
        'M2
        '
        Me.M2.Location = New System.Drawing.Point(210, 274)
        Me.M2.Name = "M2"
        Me.M2.Size = New System.Drawing.Size(26, 20)
        Me.M2.TabIndex = 88
        Me.M2.Visible = False
        '
        'M1
        '
        Me.M1.Location = New System.Drawing.Point(242, 274)
        Me.M1.Name = "M1"
        Me.M1.Size = New System.Drawing.Size(26, 20)
        Me.M1.TabIndex = 87
        Me.M1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(567, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 86
        Me.Button1.Text = "Apply"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(148, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(340, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 110
        Me.PictureBox1.TabStop = False
        '
        'FormEditorHand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(645, 235)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ModelOLD)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Model)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Count1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.M8)
        Me.Controls.Add(Me.M7)
        Me.Controls.Add(Me.M6)
        Me.Controls.Add(Me.M5)
        Me.Controls.Add(Me.M4)
        Me.Controls.Add(Me.M3)
        Me.Controls.Add(Me.M2)
        Me.Controls.Add(Me.M1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormEditorHand"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Handling Flags"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Model1 As System.Windows.Forms.Timer
    Friend WithEvents Model2 As System.Windows.Forms.Timer
    Friend WithEvents Model3 As System.Windows.Forms.Timer
    Friend WithEvents Model4 As System.Windows.Forms.Timer
    Friend WithEvents Model5 As System.Windows.Forms.Timer
    Friend WithEvents Model6 As System.Windows.Forms.Timer
    Friend WithEvents Model7 As System.Windows.Forms.Timer
    Friend WithEvents Model8 As System.Windows.Forms.Timer
    Friend WithEvents ModelAll As System.Windows.Forms.Timer
    Friend WithEvents ReadModel As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ModelOLD As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Model As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents C4H As System.Windows.Forms.CheckBox
    Friend WithEvents C4G As System.Windows.Forms.CheckBox
    Friend WithEvents C4F As System.Windows.Forms.CheckBox
    Friend WithEvents C4E As System.Windows.Forms.CheckBox
    Friend WithEvents C4D As System.Windows.Forms.CheckBox
    Friend WithEvents C4C As System.Windows.Forms.CheckBox
    Friend WithEvents C4B As System.Windows.Forms.CheckBox
    Friend WithEvents C4A As System.Windows.Forms.CheckBox
    Friend WithEvents C3H As System.Windows.Forms.CheckBox
    Friend WithEvents C3G As System.Windows.Forms.CheckBox
    Friend WithEvents C3F As System.Windows.Forms.CheckBox
    Friend WithEvents C3E As System.Windows.Forms.CheckBox
    Friend WithEvents C3D As System.Windows.Forms.CheckBox
    Friend WithEvents C3C As System.Windows.Forms.CheckBox
    Friend WithEvents C3B As System.Windows.Forms.CheckBox
    Friend WithEvents C3A As System.Windows.Forms.CheckBox
    Friend WithEvents C2H As System.Windows.Forms.CheckBox
    Friend WithEvents C2G As System.Windows.Forms.CheckBox
    Friend WithEvents C2F As System.Windows.Forms.CheckBox
    Friend WithEvents C2E As System.Windows.Forms.CheckBox
    Friend WithEvents C2D As System.Windows.Forms.CheckBox
    Friend WithEvents C2C As System.Windows.Forms.CheckBox
    Friend WithEvents C2B As System.Windows.Forms.CheckBox
    Friend WithEvents C2A As System.Windows.Forms.CheckBox
    Friend WithEvents C1H As System.Windows.Forms.CheckBox
    Friend WithEvents C1G As System.Windows.Forms.CheckBox
    Friend WithEvents C1A As System.Windows.Forms.CheckBox
    Friend WithEvents C1F As System.Windows.Forms.CheckBox
    Friend WithEvents C1E As System.Windows.Forms.CheckBox
    Friend WithEvents C1D As System.Windows.Forms.CheckBox
    Friend WithEvents C1C As System.Windows.Forms.CheckBox
    Friend WithEvents C1B As System.Windows.Forms.CheckBox
    Friend WithEvents Count1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents M8 As System.Windows.Forms.TextBox
    Friend WithEvents M7 As System.Windows.Forms.TextBox
    Friend WithEvents M6 As System.Windows.Forms.TextBox
    Friend WithEvents M5 As System.Windows.Forms.TextBox
    Friend WithEvents M4 As System.Windows.Forms.TextBox
    Friend WithEvents M3 As System.Windows.Forms.TextBox
    Friend WithEvents M2 As System.Windows.Forms.TextBox
    Friend WithEvents M1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
