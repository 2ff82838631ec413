Namespace DemoTCUSB48IO
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTCUSB48IO
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.Btn_S16 = New System.Windows.Forms.Button()
        Me.label26 = New System.Windows.Forms.Label()
        Me.Btn_S15 = New System.Windows.Forms.Button()
        Me.Btn_E1 = New System.Windows.Forms.Button()
        Me.Btn_S14 = New System.Windows.Forms.Button()
        Me.Txt_E32 = New System.Windows.Forms.TextBox()
        Me.Btn_S13 = New System.Windows.Forms.Button()
        Me.Btn_E17 = New System.Windows.Forms.Button()
        Me.Btn_S12 = New System.Windows.Forms.Button()
        Me.label27 = New System.Windows.Forms.Label()
        Me.Btn_S11 = New System.Windows.Forms.Button()
        Me.Btn_E2 = New System.Windows.Forms.Button()
        Me.Btn_S10 = New System.Windows.Forms.Button()
        Me.Txt_E31 = New System.Windows.Forms.TextBox()
        Me.Btn_S9 = New System.Windows.Forms.Button()
        Me.Btn_E3 = New System.Windows.Forms.Button()
        Me.Btn_S8 = New System.Windows.Forms.Button()
        Me.label28 = New System.Windows.Forms.Label()
        Me.Btn_S7 = New System.Windows.Forms.Button()
        Me.Btn_E4 = New System.Windows.Forms.Button()
        Me.Btn_S6 = New System.Windows.Forms.Button()
        Me.Txt_E30 = New System.Windows.Forms.TextBox()
        Me.Btn_S5 = New System.Windows.Forms.Button()
        Me.Btn_E5 = New System.Windows.Forms.Button()
        Me.Btn_S4 = New System.Windows.Forms.Button()
        Me.label29 = New System.Windows.Forms.Label()
        Me.Btn_S3 = New System.Windows.Forms.Button()
        Me.Btn_E6 = New System.Windows.Forms.Button()
        Me.Btn_S2 = New System.Windows.Forms.Button()
        Me.Txt_E29 = New System.Windows.Forms.TextBox()
        Me.Btn_S1 = New System.Windows.Forms.Button()
        Me.Btn_E7 = New System.Windows.Forms.Button()
        Me.label30 = New System.Windows.Forms.Label()
        Me.Btn_E8 = New System.Windows.Forms.Button()
        Me.Txt_E28 = New System.Windows.Forms.TextBox()
        Me.Btn_E9 = New System.Windows.Forms.Button()
        Me.label31 = New System.Windows.Forms.Label()
        Me.Btn_E10 = New System.Windows.Forms.Button()
        Me.Txt_E27 = New System.Windows.Forms.TextBox()
        Me.Btn_E11 = New System.Windows.Forms.Button()
        Me.label32 = New System.Windows.Forms.Label()
        Me.Btn_E12 = New System.Windows.Forms.Button()
        Me.Txt_E26 = New System.Windows.Forms.TextBox()
        Me.Btn_E13 = New System.Windows.Forms.Button()
        Me.label33 = New System.Windows.Forms.Label()
        Me.Btn_E14 = New System.Windows.Forms.Button()
        Me.Txt_E25 = New System.Windows.Forms.TextBox()
        Me.Btn_E32 = New System.Windows.Forms.Button()
        Me.label18 = New System.Windows.Forms.Label()
        Me.Btn_E15 = New System.Windows.Forms.Button()
        Me.Txt_E24 = New System.Windows.Forms.TextBox()
        Me.Btn_E31 = New System.Windows.Forms.Button()
        Me.label19 = New System.Windows.Forms.Label()
        Me.Btn_E16 = New System.Windows.Forms.Button()
        Me.Txt_E23 = New System.Windows.Forms.TextBox()
        Me.Btn_E30 = New System.Windows.Forms.Button()
        Me.label20 = New System.Windows.Forms.Label()
        Me.Btn_E18 = New System.Windows.Forms.Button()
        Me.Txt_E22 = New System.Windows.Forms.TextBox()
        Me.Btn_E29 = New System.Windows.Forms.Button()
        Me.label21 = New System.Windows.Forms.Label()
        Me.Btn_E19 = New System.Windows.Forms.Button()
        Me.Txt_E21 = New System.Windows.Forms.TextBox()
        Me.Btn_E28 = New System.Windows.Forms.Button()
        Me.label22 = New System.Windows.Forms.Label()
        Me.Btn_E20 = New System.Windows.Forms.Button()
        Me.Txt_E20 = New System.Windows.Forms.TextBox()
        Me.Btn_E27 = New System.Windows.Forms.Button()
        Me.label23 = New System.Windows.Forms.Label()
        Me.Btn_E21 = New System.Windows.Forms.Button()
        Me.Txt_E19 = New System.Windows.Forms.TextBox()
        Me.Btn_E26 = New System.Windows.Forms.Button()
        Me.label24 = New System.Windows.Forms.Label()
        Me.Btn_E22 = New System.Windows.Forms.Button()
        Me.Txt_E18 = New System.Windows.Forms.TextBox()
        Me.Btn_E25 = New System.Windows.Forms.Button()
        Me.label25 = New System.Windows.Forms.Label()
        Me.Btn_E23 = New System.Windows.Forms.Button()
        Me.Txt_E17 = New System.Windows.Forms.TextBox()
        Me.Btn_E24 = New System.Windows.Forms.Button()
        Me.label10 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.Txt_E16 = New System.Windows.Forms.TextBox()
        Me.Txt_E1 = New System.Windows.Forms.TextBox()
        Me.label11 = New System.Windows.Forms.Label()
        Me.Txt_E2 = New System.Windows.Forms.TextBox()
        Me.Txt_E15 = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.Txt_E3 = New System.Windows.Forms.TextBox()
        Me.Txt_E14 = New System.Windows.Forms.TextBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.Txt_E4 = New System.Windows.Forms.TextBox()
        Me.Txt_E13 = New System.Windows.Forms.TextBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.Txt_E5 = New System.Windows.Forms.TextBox()
        Me.Txt_E12 = New System.Windows.Forms.TextBox()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.Txt_E6 = New System.Windows.Forms.TextBox()
        Me.Txt_E11 = New System.Windows.Forms.TextBox()
        Me.label7 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.Txt_E7 = New System.Windows.Forms.TextBox()
        Me.Txt_E10 = New System.Windows.Forms.TextBox()
        Me.label8 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.Txt_E8 = New System.Windows.Forms.TextBox()
        Me.Txt_E9 = New System.Windows.Forms.TextBox()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBoxSN = New System.Windows.Forms.TextBox()
        Me.buttonOpen = New System.Windows.Forms.Button()
        Me.groupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.Btn_S16)
        Me.groupBox1.Controls.Add(Me.label26)
        Me.groupBox1.Controls.Add(Me.Btn_S15)
        Me.groupBox1.Controls.Add(Me.Btn_E1)
        Me.groupBox1.Controls.Add(Me.Btn_S14)
        Me.groupBox1.Controls.Add(Me.Txt_E32)
        Me.groupBox1.Controls.Add(Me.Btn_S13)
        Me.groupBox1.Controls.Add(Me.Btn_E17)
        Me.groupBox1.Controls.Add(Me.Btn_S12)
        Me.groupBox1.Controls.Add(Me.label27)
        Me.groupBox1.Controls.Add(Me.Btn_S11)
        Me.groupBox1.Controls.Add(Me.Btn_E2)
        Me.groupBox1.Controls.Add(Me.Btn_S10)
        Me.groupBox1.Controls.Add(Me.Txt_E31)
        Me.groupBox1.Controls.Add(Me.Btn_S9)
        Me.groupBox1.Controls.Add(Me.Btn_E3)
        Me.groupBox1.Controls.Add(Me.Btn_S8)
        Me.groupBox1.Controls.Add(Me.label28)
        Me.groupBox1.Controls.Add(Me.Btn_S7)
        Me.groupBox1.Controls.Add(Me.Btn_E4)
        Me.groupBox1.Controls.Add(Me.Btn_S6)
        Me.groupBox1.Controls.Add(Me.Txt_E30)
        Me.groupBox1.Controls.Add(Me.Btn_S5)
        Me.groupBox1.Controls.Add(Me.Btn_E5)
        Me.groupBox1.Controls.Add(Me.Btn_S4)
        Me.groupBox1.Controls.Add(Me.label29)
        Me.groupBox1.Controls.Add(Me.Btn_S3)
        Me.groupBox1.Controls.Add(Me.Btn_E6)
        Me.groupBox1.Controls.Add(Me.Btn_S2)
        Me.groupBox1.Controls.Add(Me.Txt_E29)
        Me.groupBox1.Controls.Add(Me.Btn_S1)
        Me.groupBox1.Controls.Add(Me.Btn_E7)
        Me.groupBox1.Controls.Add(Me.label30)
        Me.groupBox1.Controls.Add(Me.Btn_E8)
        Me.groupBox1.Controls.Add(Me.Txt_E28)
        Me.groupBox1.Controls.Add(Me.Btn_E9)
        Me.groupBox1.Controls.Add(Me.label31)
        Me.groupBox1.Controls.Add(Me.Btn_E10)
        Me.groupBox1.Controls.Add(Me.Txt_E27)
        Me.groupBox1.Controls.Add(Me.Btn_E11)
        Me.groupBox1.Controls.Add(Me.label32)
        Me.groupBox1.Controls.Add(Me.Btn_E12)
        Me.groupBox1.Controls.Add(Me.Txt_E26)
        Me.groupBox1.Controls.Add(Me.Btn_E13)
        Me.groupBox1.Controls.Add(Me.label33)
        Me.groupBox1.Controls.Add(Me.Btn_E14)
        Me.groupBox1.Controls.Add(Me.Txt_E25)
        Me.groupBox1.Controls.Add(Me.Btn_E32)
        Me.groupBox1.Controls.Add(Me.label18)
        Me.groupBox1.Controls.Add(Me.Btn_E15)
        Me.groupBox1.Controls.Add(Me.Txt_E24)
        Me.groupBox1.Controls.Add(Me.Btn_E31)
        Me.groupBox1.Controls.Add(Me.label19)
        Me.groupBox1.Controls.Add(Me.Btn_E16)
        Me.groupBox1.Controls.Add(Me.Txt_E23)
        Me.groupBox1.Controls.Add(Me.Btn_E30)
        Me.groupBox1.Controls.Add(Me.label20)
        Me.groupBox1.Controls.Add(Me.Btn_E18)
        Me.groupBox1.Controls.Add(Me.Txt_E22)
        Me.groupBox1.Controls.Add(Me.Btn_E29)
        Me.groupBox1.Controls.Add(Me.label21)
        Me.groupBox1.Controls.Add(Me.Btn_E19)
        Me.groupBox1.Controls.Add(Me.Txt_E21)
        Me.groupBox1.Controls.Add(Me.Btn_E28)
        Me.groupBox1.Controls.Add(Me.label22)
        Me.groupBox1.Controls.Add(Me.Btn_E20)
        Me.groupBox1.Controls.Add(Me.Txt_E20)
        Me.groupBox1.Controls.Add(Me.Btn_E27)
        Me.groupBox1.Controls.Add(Me.label23)
        Me.groupBox1.Controls.Add(Me.Btn_E21)
        Me.groupBox1.Controls.Add(Me.Txt_E19)
        Me.groupBox1.Controls.Add(Me.Btn_E26)
        Me.groupBox1.Controls.Add(Me.label24)
        Me.groupBox1.Controls.Add(Me.Btn_E22)
        Me.groupBox1.Controls.Add(Me.Txt_E18)
        Me.groupBox1.Controls.Add(Me.Btn_E25)
        Me.groupBox1.Controls.Add(Me.label25)
        Me.groupBox1.Controls.Add(Me.Btn_E23)
        Me.groupBox1.Controls.Add(Me.Txt_E17)
        Me.groupBox1.Controls.Add(Me.Btn_E24)
        Me.groupBox1.Controls.Add(Me.label10)
        Me.groupBox1.Controls.Add(Me.label2)
        Me.groupBox1.Controls.Add(Me.Txt_E16)
        Me.groupBox1.Controls.Add(Me.Txt_E1)
        Me.groupBox1.Controls.Add(Me.label11)
        Me.groupBox1.Controls.Add(Me.Txt_E2)
        Me.groupBox1.Controls.Add(Me.Txt_E15)
        Me.groupBox1.Controls.Add(Me.label3)
        Me.groupBox1.Controls.Add(Me.label12)
        Me.groupBox1.Controls.Add(Me.Txt_E3)
        Me.groupBox1.Controls.Add(Me.Txt_E14)
        Me.groupBox1.Controls.Add(Me.label4)
        Me.groupBox1.Controls.Add(Me.label13)
        Me.groupBox1.Controls.Add(Me.Txt_E4)
        Me.groupBox1.Controls.Add(Me.Txt_E13)
        Me.groupBox1.Controls.Add(Me.label5)
        Me.groupBox1.Controls.Add(Me.label14)
        Me.groupBox1.Controls.Add(Me.Txt_E5)
        Me.groupBox1.Controls.Add(Me.Txt_E12)
        Me.groupBox1.Controls.Add(Me.label6)
        Me.groupBox1.Controls.Add(Me.label15)
        Me.groupBox1.Controls.Add(Me.Txt_E6)
        Me.groupBox1.Controls.Add(Me.Txt_E11)
        Me.groupBox1.Controls.Add(Me.label7)
        Me.groupBox1.Controls.Add(Me.label16)
        Me.groupBox1.Controls.Add(Me.Txt_E7)
        Me.groupBox1.Controls.Add(Me.Txt_E10)
        Me.groupBox1.Controls.Add(Me.label8)
        Me.groupBox1.Controls.Add(Me.label17)
        Me.groupBox1.Controls.Add(Me.Txt_E8)
        Me.groupBox1.Controls.Add(Me.Txt_E9)
        Me.groupBox1.Controls.Add(Me.label9)
        Me.groupBox1.Location = New System.Drawing.Point(8, 35)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(578, 376)
        Me.groupBox1.TabIndex = 11
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Entrées / Sorties"
        '
        'Btn_S16
        '
        Me.Btn_S16.BackColor = System.Drawing.Color.Green
        Me.Btn_S16.Location = New System.Drawing.Point(485, 319)
        Me.Btn_S16.Name = "Btn_S16"
        Me.Btn_S16.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S16.TabIndex = 66
        Me.Btn_S16.Text = "S16"
        Me.Btn_S16.UseVisualStyleBackColor = False
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Location = New System.Drawing.Point(477, 210)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(60, 13)
        Me.label26.TabIndex = 99
        Me.label26.Text = "COUNT 32"
        '
        'Btn_S15
        '
        Me.Btn_S15.BackColor = System.Drawing.Color.Green
        Me.Btn_S15.Location = New System.Drawing.Point(419, 319)
        Me.Btn_S15.Name = "Btn_S15"
        Me.Btn_S15.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S15.TabIndex = 65
        Me.Btn_S15.Text = "S15"
        Me.Btn_S15.UseVisualStyleBackColor = False
        '
        'Btn_E1
        '
        Me.Btn_E1.BackColor = System.Drawing.Color.Green
        Me.Btn_E1.Location = New System.Drawing.Point(5, 20)
        Me.Btn_E1.Name = "Btn_E1"
        Me.Btn_E1.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E1.TabIndex = 5
        Me.Btn_E1.Text = "E01"
        Me.Btn_E1.UseVisualStyleBackColor = False
        '
        'Btn_S14
        '
        Me.Btn_S14.BackColor = System.Drawing.Color.Green
        Me.Btn_S14.Location = New System.Drawing.Point(353, 319)
        Me.Btn_S14.Name = "Btn_S14"
        Me.Btn_S14.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S14.TabIndex = 64
        Me.Btn_S14.Text = "S14"
        Me.Btn_S14.UseVisualStyleBackColor = False
        '
        'Txt_E32
        '
        Me.Txt_E32.Location = New System.Drawing.Point(480, 226)
        Me.Txt_E32.Name = "Txt_E32"
        Me.Txt_E32.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E32.TabIndex = 98
        '
        'Btn_S13
        '
        Me.Btn_S13.BackColor = System.Drawing.Color.Green
        Me.Btn_S13.Location = New System.Drawing.Point(287, 319)
        Me.Btn_S13.Name = "Btn_S13"
        Me.Btn_S13.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S13.TabIndex = 63
        Me.Btn_S13.Text = "S13"
        Me.Btn_S13.UseVisualStyleBackColor = False
        '
        'Btn_E17
        '
        Me.Btn_E17.BackColor = System.Drawing.Color.Green
        Me.Btn_E17.Location = New System.Drawing.Point(5, 55)
        Me.Btn_E17.Name = "Btn_E17"
        Me.Btn_E17.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E17.TabIndex = 21
        Me.Btn_E17.Text = "E17"
        Me.Btn_E17.UseVisualStyleBackColor = False
        '
        'Btn_S12
        '
        Me.Btn_S12.BackColor = System.Drawing.Color.Green
        Me.Btn_S12.Location = New System.Drawing.Point(221, 319)
        Me.Btn_S12.Name = "Btn_S12"
        Me.Btn_S12.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S12.TabIndex = 62
        Me.Btn_S12.Text = "S12"
        Me.Btn_S12.UseVisualStyleBackColor = False
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Location = New System.Drawing.Point(411, 210)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(60, 13)
        Me.label27.TabIndex = 97
        Me.label27.Text = "COUNT 31"
        '
        'Btn_S11
        '
        Me.Btn_S11.BackColor = System.Drawing.Color.Green
        Me.Btn_S11.Location = New System.Drawing.Point(155, 319)
        Me.Btn_S11.Name = "Btn_S11"
        Me.Btn_S11.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S11.TabIndex = 61
        Me.Btn_S11.Text = "S11"
        Me.Btn_S11.UseVisualStyleBackColor = False
        '
        'Btn_E2
        '
        Me.Btn_E2.BackColor = System.Drawing.Color.Green
        Me.Btn_E2.Location = New System.Drawing.Point(40, 20)
        Me.Btn_E2.Name = "Btn_E2"
        Me.Btn_E2.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E2.TabIndex = 6
        Me.Btn_E2.Text = "E02"
        Me.Btn_E2.UseVisualStyleBackColor = False
        '
        'Btn_S10
        '
        Me.Btn_S10.BackColor = System.Drawing.Color.Green
        Me.Btn_S10.Location = New System.Drawing.Point(89, 319)
        Me.Btn_S10.Name = "Btn_S10"
        Me.Btn_S10.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S10.TabIndex = 60
        Me.Btn_S10.Text = "S10"
        Me.Btn_S10.UseVisualStyleBackColor = False
        '
        'Txt_E31
        '
        Me.Txt_E31.Location = New System.Drawing.Point(414, 226)
        Me.Txt_E31.Name = "Txt_E31"
        Me.Txt_E31.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E31.TabIndex = 96
        '
        'Btn_S9
        '
        Me.Btn_S9.BackColor = System.Drawing.Color.Green
        Me.Btn_S9.Location = New System.Drawing.Point(23, 319)
        Me.Btn_S9.Name = "Btn_S9"
        Me.Btn_S9.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S9.TabIndex = 59
        Me.Btn_S9.Text = "S09"
        Me.Btn_S9.UseVisualStyleBackColor = False
        '
        'Btn_E3
        '
        Me.Btn_E3.BackColor = System.Drawing.Color.Green
        Me.Btn_E3.Location = New System.Drawing.Point(75, 20)
        Me.Btn_E3.Name = "Btn_E3"
        Me.Btn_E3.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E3.TabIndex = 7
        Me.Btn_E3.Text = "E03"
        Me.Btn_E3.UseVisualStyleBackColor = False
        '
        'Btn_S8
        '
        Me.Btn_S8.BackColor = System.Drawing.Color.Green
        Me.Btn_S8.Location = New System.Drawing.Point(485, 253)
        Me.Btn_S8.Name = "Btn_S8"
        Me.Btn_S8.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S8.TabIndex = 58
        Me.Btn_S8.Text = "S08"
        Me.Btn_S8.UseVisualStyleBackColor = False
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.Location = New System.Drawing.Point(345, 210)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(60, 13)
        Me.label28.TabIndex = 95
        Me.label28.Text = "COUNT 30"
        '
        'Btn_S7
        '
        Me.Btn_S7.BackColor = System.Drawing.Color.Green
        Me.Btn_S7.Location = New System.Drawing.Point(419, 253)
        Me.Btn_S7.Name = "Btn_S7"
        Me.Btn_S7.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S7.TabIndex = 57
        Me.Btn_S7.Text = "S07"
        Me.Btn_S7.UseVisualStyleBackColor = False
        '
        'Btn_E4
        '
        Me.Btn_E4.BackColor = System.Drawing.Color.Green
        Me.Btn_E4.Location = New System.Drawing.Point(110, 20)
        Me.Btn_E4.Name = "Btn_E4"
        Me.Btn_E4.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E4.TabIndex = 8
        Me.Btn_E4.Text = "E04"
        Me.Btn_E4.UseVisualStyleBackColor = False
        '
        'Btn_S6
        '
        Me.Btn_S6.BackColor = System.Drawing.Color.Green
        Me.Btn_S6.Location = New System.Drawing.Point(353, 253)
        Me.Btn_S6.Name = "Btn_S6"
        Me.Btn_S6.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S6.TabIndex = 56
        Me.Btn_S6.Text = "S06"
        Me.Btn_S6.UseVisualStyleBackColor = False
        '
        'Txt_E30
        '
        Me.Txt_E30.Location = New System.Drawing.Point(348, 226)
        Me.Txt_E30.Name = "Txt_E30"
        Me.Txt_E30.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E30.TabIndex = 94
        '
        'Btn_S5
        '
        Me.Btn_S5.BackColor = System.Drawing.Color.Green
        Me.Btn_S5.Location = New System.Drawing.Point(287, 253)
        Me.Btn_S5.Name = "Btn_S5"
        Me.Btn_S5.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S5.TabIndex = 55
        Me.Btn_S5.Text = "S05"
        Me.Btn_S5.UseVisualStyleBackColor = False
        '
        'Btn_E5
        '
        Me.Btn_E5.BackColor = System.Drawing.Color.Green
        Me.Btn_E5.Location = New System.Drawing.Point(145, 20)
        Me.Btn_E5.Name = "Btn_E5"
        Me.Btn_E5.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E5.TabIndex = 9
        Me.Btn_E5.Text = "E05"
        Me.Btn_E5.UseVisualStyleBackColor = False
        '
        'Btn_S4
        '
        Me.Btn_S4.BackColor = System.Drawing.Color.Green
        Me.Btn_S4.Location = New System.Drawing.Point(221, 253)
        Me.Btn_S4.Name = "Btn_S4"
        Me.Btn_S4.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S4.TabIndex = 54
        Me.Btn_S4.Text = "S04"
        Me.Btn_S4.UseVisualStyleBackColor = False
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Location = New System.Drawing.Point(279, 210)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(60, 13)
        Me.label29.TabIndex = 93
        Me.label29.Text = "COUNT 29"
        '
        'Btn_S3
        '
        Me.Btn_S3.BackColor = System.Drawing.Color.Green
        Me.Btn_S3.Location = New System.Drawing.Point(155, 253)
        Me.Btn_S3.Name = "Btn_S3"
        Me.Btn_S3.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S3.TabIndex = 53
        Me.Btn_S3.Text = "S03"
        Me.Btn_S3.UseVisualStyleBackColor = False
        '
        'Btn_E6
        '
        Me.Btn_E6.BackColor = System.Drawing.Color.Green
        Me.Btn_E6.Location = New System.Drawing.Point(180, 20)
        Me.Btn_E6.Name = "Btn_E6"
        Me.Btn_E6.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E6.TabIndex = 10
        Me.Btn_E6.Text = "E06"
        Me.Btn_E6.UseVisualStyleBackColor = False
        '
        'Btn_S2
        '
        Me.Btn_S2.BackColor = System.Drawing.Color.Green
        Me.Btn_S2.Location = New System.Drawing.Point(89, 253)
        Me.Btn_S2.Name = "Btn_S2"
        Me.Btn_S2.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S2.TabIndex = 52
        Me.Btn_S2.Text = "S02"
        Me.Btn_S2.UseVisualStyleBackColor = False
        '
        'Txt_E29
        '
        Me.Txt_E29.Location = New System.Drawing.Point(282, 226)
        Me.Txt_E29.Name = "Txt_E29"
        Me.Txt_E29.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E29.TabIndex = 92
        '
        'Btn_S1
        '
        Me.Btn_S1.BackColor = System.Drawing.Color.Green
        Me.Btn_S1.Location = New System.Drawing.Point(23, 253)
        Me.Btn_S1.Name = "Btn_S1"
        Me.Btn_S1.Size = New System.Drawing.Size(45, 45)
        Me.Btn_S1.TabIndex = 51
        Me.Btn_S1.Tag = "1"
        Me.Btn_S1.Text = "S01"
        Me.Btn_S1.UseVisualStyleBackColor = False
        '
        'Btn_E7
        '
        Me.Btn_E7.BackColor = System.Drawing.Color.Green
        Me.Btn_E7.Location = New System.Drawing.Point(215, 20)
        Me.Btn_E7.Name = "Btn_E7"
        Me.Btn_E7.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E7.TabIndex = 11
        Me.Btn_E7.Text = "E07"
        Me.Btn_E7.UseVisualStyleBackColor = False
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Location = New System.Drawing.Point(213, 210)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(60, 13)
        Me.label30.TabIndex = 91
        Me.label30.Text = "COUNT 28"
        '
        'Btn_E8
        '
        Me.Btn_E8.BackColor = System.Drawing.Color.Green
        Me.Btn_E8.Location = New System.Drawing.Point(250, 20)
        Me.Btn_E8.Name = "Btn_E8"
        Me.Btn_E8.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E8.TabIndex = 12
        Me.Btn_E8.Text = "E08"
        Me.Btn_E8.UseVisualStyleBackColor = False
        '
        'Txt_E28
        '
        Me.Txt_E28.Location = New System.Drawing.Point(216, 226)
        Me.Txt_E28.Name = "Txt_E28"
        Me.Txt_E28.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E28.TabIndex = 90
        '
        'Btn_E9
        '
        Me.Btn_E9.BackColor = System.Drawing.Color.Green
        Me.Btn_E9.Location = New System.Drawing.Point(285, 20)
        Me.Btn_E9.Name = "Btn_E9"
        Me.Btn_E9.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E9.TabIndex = 13
        Me.Btn_E9.Text = "E09"
        Me.Btn_E9.UseVisualStyleBackColor = False
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Location = New System.Drawing.Point(147, 210)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(60, 13)
        Me.label31.TabIndex = 89
        Me.label31.Text = "COUNT 27"
        '
        'Btn_E10
        '
        Me.Btn_E10.BackColor = System.Drawing.Color.Green
        Me.Btn_E10.Location = New System.Drawing.Point(320, 20)
        Me.Btn_E10.Name = "Btn_E10"
        Me.Btn_E10.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E10.TabIndex = 14
        Me.Btn_E10.Text = "E10"
        Me.Btn_E10.UseVisualStyleBackColor = False
        '
        'Txt_E27
        '
        Me.Txt_E27.Location = New System.Drawing.Point(150, 226)
        Me.Txt_E27.Name = "Txt_E27"
        Me.Txt_E27.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E27.TabIndex = 88
        '
        'Btn_E11
        '
        Me.Btn_E11.BackColor = System.Drawing.Color.Green
        Me.Btn_E11.Location = New System.Drawing.Point(355, 20)
        Me.Btn_E11.Name = "Btn_E11"
        Me.Btn_E11.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E11.TabIndex = 15
        Me.Btn_E11.Text = "E11"
        Me.Btn_E11.UseVisualStyleBackColor = False
        '
        'label32
        '
        Me.label32.AutoSize = True
        Me.label32.Location = New System.Drawing.Point(81, 210)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(60, 13)
        Me.label32.TabIndex = 87
        Me.label32.Text = "COUNT 26"
        '
        'Btn_E12
        '
        Me.Btn_E12.BackColor = System.Drawing.Color.Green
        Me.Btn_E12.Location = New System.Drawing.Point(390, 20)
        Me.Btn_E12.Name = "Btn_E12"
        Me.Btn_E12.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E12.TabIndex = 16
        Me.Btn_E12.Text = "E12"
        Me.Btn_E12.UseVisualStyleBackColor = False
        '
        'Txt_E26
        '
        Me.Txt_E26.Location = New System.Drawing.Point(84, 226)
        Me.Txt_E26.Name = "Txt_E26"
        Me.Txt_E26.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E26.TabIndex = 86
        '
        'Btn_E13
        '
        Me.Btn_E13.BackColor = System.Drawing.Color.Green
        Me.Btn_E13.Location = New System.Drawing.Point(425, 20)
        Me.Btn_E13.Name = "Btn_E13"
        Me.Btn_E13.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E13.TabIndex = 17
        Me.Btn_E13.Text = "E13"
        Me.Btn_E13.UseVisualStyleBackColor = False
        '
        'label33
        '
        Me.label33.AutoSize = True
        Me.label33.Location = New System.Drawing.Point(15, 210)
        Me.label33.Name = "label33"
        Me.label33.Size = New System.Drawing.Size(60, 13)
        Me.label33.TabIndex = 85
        Me.label33.Text = "COUNT 25"
        '
        'Btn_E14
        '
        Me.Btn_E14.BackColor = System.Drawing.Color.Green
        Me.Btn_E14.Location = New System.Drawing.Point(460, 20)
        Me.Btn_E14.Name = "Btn_E14"
        Me.Btn_E14.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E14.TabIndex = 18
        Me.Btn_E14.Text = "E14"
        Me.Btn_E14.UseVisualStyleBackColor = False
        '
        'Txt_E25
        '
        Me.Txt_E25.Location = New System.Drawing.Point(18, 226)
        Me.Txt_E25.Name = "Txt_E25"
        Me.Txt_E25.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E25.TabIndex = 84
        '
        'Btn_E32
        '
        Me.Btn_E32.BackColor = System.Drawing.Color.Green
        Me.Btn_E32.Location = New System.Drawing.Point(530, 55)
        Me.Btn_E32.Name = "Btn_E32"
        Me.Btn_E32.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E32.TabIndex = 36
        Me.Btn_E32.Text = "E32"
        Me.Btn_E32.UseVisualStyleBackColor = False
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Location = New System.Drawing.Point(477, 171)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(60, 13)
        Me.label18.TabIndex = 83
        Me.label18.Text = "COUNT 24"
        '
        'Btn_E15
        '
        Me.Btn_E15.BackColor = System.Drawing.Color.Green
        Me.Btn_E15.Location = New System.Drawing.Point(495, 20)
        Me.Btn_E15.Name = "Btn_E15"
        Me.Btn_E15.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E15.TabIndex = 19
        Me.Btn_E15.Text = "E15"
        Me.Btn_E15.UseVisualStyleBackColor = False
        '
        'Txt_E24
        '
        Me.Txt_E24.Location = New System.Drawing.Point(480, 187)
        Me.Txt_E24.Name = "Txt_E24"
        Me.Txt_E24.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E24.TabIndex = 82
        '
        'Btn_E31
        '
        Me.Btn_E31.BackColor = System.Drawing.Color.Green
        Me.Btn_E31.Location = New System.Drawing.Point(495, 55)
        Me.Btn_E31.Name = "Btn_E31"
        Me.Btn_E31.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E31.TabIndex = 35
        Me.Btn_E31.Text = "E31"
        Me.Btn_E31.UseVisualStyleBackColor = False
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(411, 171)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(60, 13)
        Me.label19.TabIndex = 81
        Me.label19.Text = "COUNT 23"
        '
        'Btn_E16
        '
        Me.Btn_E16.BackColor = System.Drawing.Color.Green
        Me.Btn_E16.Location = New System.Drawing.Point(530, 20)
        Me.Btn_E16.Name = "Btn_E16"
        Me.Btn_E16.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E16.TabIndex = 20
        Me.Btn_E16.Text = "E16"
        Me.Btn_E16.UseVisualStyleBackColor = False
        '
        'Txt_E23
        '
        Me.Txt_E23.Location = New System.Drawing.Point(414, 187)
        Me.Txt_E23.Name = "Txt_E23"
        Me.Txt_E23.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E23.TabIndex = 80
        '
        'Btn_E30
        '
        Me.Btn_E30.BackColor = System.Drawing.Color.Green
        Me.Btn_E30.Location = New System.Drawing.Point(460, 55)
        Me.Btn_E30.Name = "Btn_E30"
        Me.Btn_E30.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E30.TabIndex = 34
        Me.Btn_E30.Text = "E30"
        Me.Btn_E30.UseVisualStyleBackColor = False
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Location = New System.Drawing.Point(345, 171)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(60, 13)
        Me.label20.TabIndex = 79
        Me.label20.Text = "COUNT 22"
        '
        'Btn_E18
        '
        Me.Btn_E18.BackColor = System.Drawing.Color.Green
        Me.Btn_E18.Location = New System.Drawing.Point(40, 55)
        Me.Btn_E18.Name = "Btn_E18"
        Me.Btn_E18.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E18.TabIndex = 22
        Me.Btn_E18.Text = "E18"
        Me.Btn_E18.UseVisualStyleBackColor = False
        '
        'Txt_E22
        '
        Me.Txt_E22.Location = New System.Drawing.Point(348, 187)
        Me.Txt_E22.Name = "Txt_E22"
        Me.Txt_E22.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E22.TabIndex = 78
        '
        'Btn_E29
        '
        Me.Btn_E29.BackColor = System.Drawing.Color.Green
        Me.Btn_E29.Location = New System.Drawing.Point(425, 55)
        Me.Btn_E29.Name = "Btn_E29"
        Me.Btn_E29.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E29.TabIndex = 33
        Me.Btn_E29.Text = "E29"
        Me.Btn_E29.UseVisualStyleBackColor = False
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Location = New System.Drawing.Point(279, 171)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(60, 13)
        Me.label21.TabIndex = 77
        Me.label21.Text = "COUNT 21"
        '
        'Btn_E19
        '
        Me.Btn_E19.BackColor = System.Drawing.Color.Green
        Me.Btn_E19.Location = New System.Drawing.Point(75, 55)
        Me.Btn_E19.Name = "Btn_E19"
        Me.Btn_E19.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E19.TabIndex = 23
        Me.Btn_E19.Text = "E19"
        Me.Btn_E19.UseVisualStyleBackColor = False
        '
        'Txt_E21
        '
        Me.Txt_E21.Location = New System.Drawing.Point(282, 187)
        Me.Txt_E21.Name = "Txt_E21"
        Me.Txt_E21.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E21.TabIndex = 76
        '
        'Btn_E28
        '
        Me.Btn_E28.BackColor = System.Drawing.Color.Green
        Me.Btn_E28.Location = New System.Drawing.Point(390, 55)
        Me.Btn_E28.Name = "Btn_E28"
        Me.Btn_E28.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E28.TabIndex = 32
        Me.Btn_E28.Text = "E28"
        Me.Btn_E28.UseVisualStyleBackColor = False
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Location = New System.Drawing.Point(213, 171)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(60, 13)
        Me.label22.TabIndex = 75
        Me.label22.Text = "COUNT 20"
        '
        'Btn_E20
        '
        Me.Btn_E20.BackColor = System.Drawing.Color.Green
        Me.Btn_E20.Location = New System.Drawing.Point(110, 55)
        Me.Btn_E20.Name = "Btn_E20"
        Me.Btn_E20.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E20.TabIndex = 24
        Me.Btn_E20.Text = "E20"
        Me.Btn_E20.UseVisualStyleBackColor = False
        '
        'Txt_E20
        '
        Me.Txt_E20.Location = New System.Drawing.Point(216, 187)
        Me.Txt_E20.Name = "Txt_E20"
        Me.Txt_E20.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E20.TabIndex = 74
        '
        'Btn_E27
        '
        Me.Btn_E27.BackColor = System.Drawing.Color.Green
        Me.Btn_E27.Location = New System.Drawing.Point(355, 55)
        Me.Btn_E27.Name = "Btn_E27"
        Me.Btn_E27.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E27.TabIndex = 31
        Me.Btn_E27.Text = "E27"
        Me.Btn_E27.UseVisualStyleBackColor = False
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(147, 171)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(60, 13)
        Me.label23.TabIndex = 73
        Me.label23.Text = "COUNT 19"
        '
        'Btn_E21
        '
        Me.Btn_E21.BackColor = System.Drawing.Color.Green
        Me.Btn_E21.Location = New System.Drawing.Point(145, 55)
        Me.Btn_E21.Name = "Btn_E21"
        Me.Btn_E21.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E21.TabIndex = 25
        Me.Btn_E21.Text = "E21"
        Me.Btn_E21.UseVisualStyleBackColor = False
        '
        'Txt_E19
        '
        Me.Txt_E19.Location = New System.Drawing.Point(150, 187)
        Me.Txt_E19.Name = "Txt_E19"
        Me.Txt_E19.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E19.TabIndex = 72
        '
        'Btn_E26
        '
        Me.Btn_E26.BackColor = System.Drawing.Color.Green
        Me.Btn_E26.Location = New System.Drawing.Point(320, 55)
        Me.Btn_E26.Name = "Btn_E26"
        Me.Btn_E26.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E26.TabIndex = 30
        Me.Btn_E26.Text = "E26"
        Me.Btn_E26.UseVisualStyleBackColor = False
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Location = New System.Drawing.Point(81, 171)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(60, 13)
        Me.label24.TabIndex = 71
        Me.label24.Text = "COUNT 18"
        '
        'Btn_E22
        '
        Me.Btn_E22.BackColor = System.Drawing.Color.Green
        Me.Btn_E22.Location = New System.Drawing.Point(180, 55)
        Me.Btn_E22.Name = "Btn_E22"
        Me.Btn_E22.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E22.TabIndex = 26
        Me.Btn_E22.Text = "E22"
        Me.Btn_E22.UseVisualStyleBackColor = False
        '
        'Txt_E18
        '
        Me.Txt_E18.Location = New System.Drawing.Point(84, 187)
        Me.Txt_E18.Name = "Txt_E18"
        Me.Txt_E18.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E18.TabIndex = 70
        '
        'Btn_E25
        '
        Me.Btn_E25.BackColor = System.Drawing.Color.Green
        Me.Btn_E25.Location = New System.Drawing.Point(285, 55)
        Me.Btn_E25.Name = "Btn_E25"
        Me.Btn_E25.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E25.TabIndex = 29
        Me.Btn_E25.Text = "E25"
        Me.Btn_E25.UseVisualStyleBackColor = False
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Location = New System.Drawing.Point(15, 171)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(60, 13)
        Me.label25.TabIndex = 69
        Me.label25.Text = "COUNT 17"
        '
        'Btn_E23
        '
        Me.Btn_E23.BackColor = System.Drawing.Color.Green
        Me.Btn_E23.Location = New System.Drawing.Point(215, 55)
        Me.Btn_E23.Name = "Btn_E23"
        Me.Btn_E23.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E23.TabIndex = 27
        Me.Btn_E23.Text = "E23"
        Me.Btn_E23.UseVisualStyleBackColor = False
        '
        'Txt_E17
        '
        Me.Txt_E17.Location = New System.Drawing.Point(18, 187)
        Me.Txt_E17.Name = "Txt_E17"
        Me.Txt_E17.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E17.TabIndex = 68
        '
        'Btn_E24
        '
        Me.Btn_E24.BackColor = System.Drawing.Color.Green
        Me.Btn_E24.Location = New System.Drawing.Point(250, 55)
        Me.Btn_E24.Name = "Btn_E24"
        Me.Btn_E24.Size = New System.Drawing.Size(35, 35)
        Me.Btn_E24.TabIndex = 28
        Me.Btn_E24.Text = "E24"
        Me.Btn_E24.UseVisualStyleBackColor = False
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(477, 132)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(60, 13)
        Me.label10.TabIndex = 67
        Me.label10.Text = "COUNT 16"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(15, 93)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(60, 13)
        Me.label2.TabIndex = 3
        Me.label2.Text = "COUNT 01"
        '
        'Txt_E16
        '
        Me.Txt_E16.Location = New System.Drawing.Point(480, 148)
        Me.Txt_E16.Name = "Txt_E16"
        Me.Txt_E16.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E16.TabIndex = 66
        '
        'Txt_E1
        '
        Me.Txt_E1.Location = New System.Drawing.Point(18, 109)
        Me.Txt_E1.Name = "Txt_E1"
        Me.Txt_E1.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E1.TabIndex = 1
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(411, 132)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(60, 13)
        Me.label11.TabIndex = 65
        Me.label11.Text = "COUNT 15"
        '
        'Txt_E2
        '
        Me.Txt_E2.Location = New System.Drawing.Point(84, 109)
        Me.Txt_E2.Name = "Txt_E2"
        Me.Txt_E2.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E2.TabIndex = 37
        '
        'Txt_E15
        '
        Me.Txt_E15.Location = New System.Drawing.Point(414, 148)
        Me.Txt_E15.Name = "Txt_E15"
        Me.Txt_E15.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E15.TabIndex = 64
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(81, 93)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(60, 13)
        Me.label3.TabIndex = 38
        Me.label3.Text = "COUNT 02"
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(345, 132)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(60, 13)
        Me.label12.TabIndex = 63
        Me.label12.Text = "COUNT 14"
        '
        'Txt_E3
        '
        Me.Txt_E3.Location = New System.Drawing.Point(150, 109)
        Me.Txt_E3.Name = "Txt_E3"
        Me.Txt_E3.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E3.TabIndex = 39
        '
        'Txt_E14
        '
        Me.Txt_E14.Location = New System.Drawing.Point(348, 148)
        Me.Txt_E14.Name = "Txt_E14"
        Me.Txt_E14.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E14.TabIndex = 62
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(147, 93)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(60, 13)
        Me.label4.TabIndex = 40
        Me.label4.Text = "COUNT 03"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(279, 132)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(60, 13)
        Me.label13.TabIndex = 61
        Me.label13.Text = "COUNT 13"
        '
        'Txt_E4
        '
        Me.Txt_E4.Location = New System.Drawing.Point(216, 109)
        Me.Txt_E4.Name = "Txt_E4"
        Me.Txt_E4.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E4.TabIndex = 41
        '
        'Txt_E13
        '
        Me.Txt_E13.Location = New System.Drawing.Point(282, 148)
        Me.Txt_E13.Name = "Txt_E13"
        Me.Txt_E13.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E13.TabIndex = 60
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(213, 93)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(60, 13)
        Me.label5.TabIndex = 42
        Me.label5.Text = "COUNT 04"
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(213, 132)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(60, 13)
        Me.label14.TabIndex = 59
        Me.label14.Text = "COUNT 12"
        '
        'Txt_E5
        '
        Me.Txt_E5.Location = New System.Drawing.Point(282, 109)
        Me.Txt_E5.Name = "Txt_E5"
        Me.Txt_E5.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E5.TabIndex = 43
        '
        'Txt_E12
        '
        Me.Txt_E12.Location = New System.Drawing.Point(216, 148)
        Me.Txt_E12.Name = "Txt_E12"
        Me.Txt_E12.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E12.TabIndex = 58
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(279, 93)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(60, 13)
        Me.label6.TabIndex = 44
        Me.label6.Text = "COUNT 05"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(147, 132)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(60, 13)
        Me.label15.TabIndex = 57
        Me.label15.Text = "COUNT 11"
        '
        'Txt_E6
        '
        Me.Txt_E6.Location = New System.Drawing.Point(348, 109)
        Me.Txt_E6.Name = "Txt_E6"
        Me.Txt_E6.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E6.TabIndex = 45
        '
        'Txt_E11
        '
        Me.Txt_E11.Location = New System.Drawing.Point(150, 148)
        Me.Txt_E11.Name = "Txt_E11"
        Me.Txt_E11.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E11.TabIndex = 56
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(345, 93)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(60, 13)
        Me.label7.TabIndex = 46
        Me.label7.Text = "COUNT 06"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(81, 132)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(60, 13)
        Me.label16.TabIndex = 55
        Me.label16.Text = "COUNT 10"
        '
        'Txt_E7
        '
        Me.Txt_E7.Location = New System.Drawing.Point(414, 109)
        Me.Txt_E7.Name = "Txt_E7"
        Me.Txt_E7.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E7.TabIndex = 47
        '
        'Txt_E10
        '
        Me.Txt_E10.Location = New System.Drawing.Point(84, 148)
        Me.Txt_E10.Name = "Txt_E10"
        Me.Txt_E10.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E10.TabIndex = 54
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(411, 93)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(60, 13)
        Me.label8.TabIndex = 48
        Me.label8.Text = "COUNT 07"
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(15, 132)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(60, 13)
        Me.label17.TabIndex = 53
        Me.label17.Text = "COUNT 09"
        '
        'Txt_E8
        '
        Me.Txt_E8.Location = New System.Drawing.Point(480, 109)
        Me.Txt_E8.Name = "Txt_E8"
        Me.Txt_E8.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E8.TabIndex = 49
        '
        'Txt_E9
        '
        Me.Txt_E9.Location = New System.Drawing.Point(18, 148)
        Me.Txt_E9.Name = "Txt_E9"
        Me.Txt_E9.Size = New System.Drawing.Size(57, 20)
        Me.Txt_E9.TabIndex = 52
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(477, 93)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(60, 13)
        Me.label9.TabIndex = 50
        Me.label9.Text = "COUNT 08"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(11, 12)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(90, 13)
        Me.label1.TabIndex = 10
        Me.label1.Text = "Numéro de série :"
        '
        'timer1
        '
        '
        'TextBoxSN
        '
        Me.TextBoxSN.Location = New System.Drawing.Point(107, 9)
        Me.TextBoxSN.Name = "TextBoxSN"
        Me.TextBoxSN.Size = New System.Drawing.Size(102, 20)
        Me.TextBoxSN.TabIndex = 9
        Me.TextBoxSN.Text = "0"
        '
        'buttonOpen
        '
        Me.buttonOpen.Location = New System.Drawing.Point(219, 7)
        Me.buttonOpen.Name = "buttonOpen"
        Me.buttonOpen.Size = New System.Drawing.Size(75, 23)
        Me.buttonOpen.TabIndex = 12
        Me.buttonOpen.Text = "Open!"
        Me.buttonOpen.UseVisualStyleBackColor = True
        '
        'FrmTCUSB48IO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 424)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.TextBoxSN)
        Me.Controls.Add(Me.buttonOpen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmTCUSB48IO"
        Me.Text = "TC/USB-48IO Demo Program V1.0 -(c) 2014 lannoRix S.A.S VB.NET 2010"
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents Btn_S16 As System.Windows.Forms.Button
    Private WithEvents label26 As System.Windows.Forms.Label
    Private WithEvents Btn_S15 As System.Windows.Forms.Button
    Private WithEvents Btn_E1 As System.Windows.Forms.Button
    Private WithEvents Btn_S14 As System.Windows.Forms.Button
    Private WithEvents Txt_E32 As System.Windows.Forms.TextBox
    Private WithEvents Btn_S13 As System.Windows.Forms.Button
    Private WithEvents Btn_E17 As System.Windows.Forms.Button
    Private WithEvents Btn_S12 As System.Windows.Forms.Button
    Private WithEvents label27 As System.Windows.Forms.Label
    Private WithEvents Btn_S11 As System.Windows.Forms.Button
    Private WithEvents Btn_E2 As System.Windows.Forms.Button
    Private WithEvents Btn_S10 As System.Windows.Forms.Button
    Private WithEvents Txt_E31 As System.Windows.Forms.TextBox
    Private WithEvents Btn_S9 As System.Windows.Forms.Button
    Private WithEvents Btn_E3 As System.Windows.Forms.Button
    Private WithEvents Btn_S8 As System.Windows.Forms.Button
    Private WithEvents label28 As System.Windows.Forms.Label
    Private WithEvents Btn_S7 As System.Windows.Forms.Button
    Private WithEvents Btn_E4 As System.Windows.Forms.Button
    Private WithEvents Btn_S6 As System.Windows.Forms.Button
    Private WithEvents Txt_E30 As System.Windows.Forms.TextBox
    Private WithEvents Btn_S5 As System.Windows.Forms.Button
    Private WithEvents Btn_E5 As System.Windows.Forms.Button
    Private WithEvents Btn_S4 As System.Windows.Forms.Button
    Private WithEvents label29 As System.Windows.Forms.Label
    Private WithEvents Btn_S3 As System.Windows.Forms.Button
    Private WithEvents Btn_E6 As System.Windows.Forms.Button
    Private WithEvents Btn_S2 As System.Windows.Forms.Button
    Private WithEvents Txt_E29 As System.Windows.Forms.TextBox
    Private WithEvents Btn_S1 As System.Windows.Forms.Button
    Private WithEvents Btn_E7 As System.Windows.Forms.Button
    Private WithEvents label30 As System.Windows.Forms.Label
    Private WithEvents Btn_E8 As System.Windows.Forms.Button
    Private WithEvents Txt_E28 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E9 As System.Windows.Forms.Button
    Private WithEvents label31 As System.Windows.Forms.Label
    Private WithEvents Btn_E10 As System.Windows.Forms.Button
    Private WithEvents Txt_E27 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E11 As System.Windows.Forms.Button
    Private WithEvents label32 As System.Windows.Forms.Label
    Private WithEvents Btn_E12 As System.Windows.Forms.Button
    Private WithEvents Txt_E26 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E13 As System.Windows.Forms.Button
    Private WithEvents label33 As System.Windows.Forms.Label
    Private WithEvents Btn_E14 As System.Windows.Forms.Button
    Private WithEvents Txt_E25 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E32 As System.Windows.Forms.Button
    Private WithEvents label18 As System.Windows.Forms.Label
    Private WithEvents Btn_E15 As System.Windows.Forms.Button
    Private WithEvents Txt_E24 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E31 As System.Windows.Forms.Button
    Private WithEvents label19 As System.Windows.Forms.Label
    Private WithEvents Btn_E16 As System.Windows.Forms.Button
    Private WithEvents Txt_E23 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E30 As System.Windows.Forms.Button
    Private WithEvents label20 As System.Windows.Forms.Label
    Private WithEvents Btn_E18 As System.Windows.Forms.Button
    Private WithEvents Txt_E22 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E29 As System.Windows.Forms.Button
    Private WithEvents label21 As System.Windows.Forms.Label
    Private WithEvents Btn_E19 As System.Windows.Forms.Button
    Private WithEvents Txt_E21 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E28 As System.Windows.Forms.Button
    Private WithEvents label22 As System.Windows.Forms.Label
    Private WithEvents Btn_E20 As System.Windows.Forms.Button
    Private WithEvents Txt_E20 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E27 As System.Windows.Forms.Button
    Private WithEvents label23 As System.Windows.Forms.Label
    Private WithEvents Btn_E21 As System.Windows.Forms.Button
    Private WithEvents Txt_E19 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E26 As System.Windows.Forms.Button
    Private WithEvents label24 As System.Windows.Forms.Label
    Private WithEvents Btn_E22 As System.Windows.Forms.Button
    Private WithEvents Txt_E18 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E25 As System.Windows.Forms.Button
    Private WithEvents label25 As System.Windows.Forms.Label
    Private WithEvents Btn_E23 As System.Windows.Forms.Button
    Private WithEvents Txt_E17 As System.Windows.Forms.TextBox
    Private WithEvents Btn_E24 As System.Windows.Forms.Button
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents Txt_E16 As System.Windows.Forms.TextBox
    Private WithEvents Txt_E1 As System.Windows.Forms.TextBox
    Private WithEvents label11 As System.Windows.Forms.Label
    Private WithEvents Txt_E2 As System.Windows.Forms.TextBox
    Private WithEvents Txt_E15 As System.Windows.Forms.TextBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label12 As System.Windows.Forms.Label
    Private WithEvents Txt_E3 As System.Windows.Forms.TextBox
    Private WithEvents Txt_E14 As System.Windows.Forms.TextBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label13 As System.Windows.Forms.Label
    Private WithEvents Txt_E4 As System.Windows.Forms.TextBox
    Private WithEvents Txt_E13 As System.Windows.Forms.TextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents label14 As System.Windows.Forms.Label
    Private WithEvents Txt_E5 As System.Windows.Forms.TextBox
    Private WithEvents Txt_E12 As System.Windows.Forms.TextBox
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents Txt_E6 As System.Windows.Forms.TextBox
    Private WithEvents Txt_E11 As System.Windows.Forms.TextBox
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents Txt_E7 As System.Windows.Forms.TextBox
    Private WithEvents Txt_E10 As System.Windows.Forms.TextBox
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents Txt_E8 As System.Windows.Forms.TextBox
    Private WithEvents Txt_E9 As System.Windows.Forms.TextBox
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents timer1 As System.Windows.Forms.Timer
    Private WithEvents TextBoxSN As System.Windows.Forms.TextBox
    Private WithEvents buttonOpen As System.Windows.Forms.Button
End Class
End Namespace
