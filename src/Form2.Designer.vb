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
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NP11 = New System.Windows.Forms.PictureBox()
        Me.NP21 = New System.Windows.Forms.PictureBox()
        Me.NP12 = New System.Windows.Forms.PictureBox()
        Me.NP22 = New System.Windows.Forms.PictureBox()
        Me.NP13 = New System.Windows.Forms.PictureBox()
        Me.NP23 = New System.Windows.Forms.PictureBox()
        Me.NP14 = New System.Windows.Forms.PictureBox()
        Me.NP24 = New System.Windows.Forms.PictureBox()
        Me.LBLlevel = New System.Windows.Forms.Label()
        Me.LBLrows = New System.Windows.Forms.Label()
        Me.LBLscore = New System.Windows.Forms.Label()
        Me.label4 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.PB31 = New System.Windows.Forms.PictureBox()
        Me.PB41 = New System.Windows.Forms.PictureBox()
        Me.PB51 = New System.Windows.Forms.PictureBox()
        Me.PB61 = New System.Windows.Forms.PictureBox()
        Me.PB71 = New System.Windows.Forms.PictureBox()
        Me.PB81 = New System.Windows.Forms.PictureBox()
        Me.PB21 = New System.Windows.Forms.PictureBox()
        Me.PB11 = New System.Windows.Forms.PictureBox()
        Me.PB32 = New System.Windows.Forms.PictureBox()
        Me.PB42 = New System.Windows.Forms.PictureBox()
        Me.PB52 = New System.Windows.Forms.PictureBox()
        Me.PB62 = New System.Windows.Forms.PictureBox()
        Me.PB72 = New System.Windows.Forms.PictureBox()
        Me.PB82 = New System.Windows.Forms.PictureBox()
        Me.PB22 = New System.Windows.Forms.PictureBox()
        Me.PB12 = New System.Windows.Forms.PictureBox()
        Me.PB33 = New System.Windows.Forms.PictureBox()
        Me.PB43 = New System.Windows.Forms.PictureBox()
        Me.PB53 = New System.Windows.Forms.PictureBox()
        Me.PB63 = New System.Windows.Forms.PictureBox()
        Me.PB73 = New System.Windows.Forms.PictureBox()
        Me.PB83 = New System.Windows.Forms.PictureBox()
        Me.PB23 = New System.Windows.Forms.PictureBox()
        Me.PB13 = New System.Windows.Forms.PictureBox()
        Me.PB34 = New System.Windows.Forms.PictureBox()
        Me.PB44 = New System.Windows.Forms.PictureBox()
        Me.PB54 = New System.Windows.Forms.PictureBox()
        Me.PB64 = New System.Windows.Forms.PictureBox()
        Me.PB74 = New System.Windows.Forms.PictureBox()
        Me.PB84 = New System.Windows.Forms.PictureBox()
        Me.PB24 = New System.Windows.Forms.PictureBox()
        Me.PB14 = New System.Windows.Forms.PictureBox()
        Me.PB35 = New System.Windows.Forms.PictureBox()
        Me.PB45 = New System.Windows.Forms.PictureBox()
        Me.PB55 = New System.Windows.Forms.PictureBox()
        Me.PB65 = New System.Windows.Forms.PictureBox()
        Me.PB75 = New System.Windows.Forms.PictureBox()
        Me.PB85 = New System.Windows.Forms.PictureBox()
        Me.PB25 = New System.Windows.Forms.PictureBox()
        Me.PB15 = New System.Windows.Forms.PictureBox()
        Me.PB36 = New System.Windows.Forms.PictureBox()
        Me.PB46 = New System.Windows.Forms.PictureBox()
        Me.PB56 = New System.Windows.Forms.PictureBox()
        Me.PB66 = New System.Windows.Forms.PictureBox()
        Me.PB76 = New System.Windows.Forms.PictureBox()
        Me.PB86 = New System.Windows.Forms.PictureBox()
        Me.PB26 = New System.Windows.Forms.PictureBox()
        Me.PB16 = New System.Windows.Forms.PictureBox()
        Me.PB37 = New System.Windows.Forms.PictureBox()
        Me.PB47 = New System.Windows.Forms.PictureBox()
        Me.PB57 = New System.Windows.Forms.PictureBox()
        Me.PB67 = New System.Windows.Forms.PictureBox()
        Me.PB77 = New System.Windows.Forms.PictureBox()
        Me.PB87 = New System.Windows.Forms.PictureBox()
        Me.PB27 = New System.Windows.Forms.PictureBox()
        Me.PB17 = New System.Windows.Forms.PictureBox()
        Me.PB38 = New System.Windows.Forms.PictureBox()
        Me.PB48 = New System.Windows.Forms.PictureBox()
        Me.PB58 = New System.Windows.Forms.PictureBox()
        Me.PB68 = New System.Windows.Forms.PictureBox()
        Me.PB78 = New System.Windows.Forms.PictureBox()
        Me.PB88 = New System.Windows.Forms.PictureBox()
        Me.PB28 = New System.Windows.Forms.PictureBox()
        Me.PB18 = New System.Windows.Forms.PictureBox()
        Me.PB39 = New System.Windows.Forms.PictureBox()
        Me.PB49 = New System.Windows.Forms.PictureBox()
        Me.PB59 = New System.Windows.Forms.PictureBox()
        Me.PB69 = New System.Windows.Forms.PictureBox()
        Me.PB79 = New System.Windows.Forms.PictureBox()
        Me.PB89 = New System.Windows.Forms.PictureBox()
        Me.PB29 = New System.Windows.Forms.PictureBox()
        Me.PB19 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.NP11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NP21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NP12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NP22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NP13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NP23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NP14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NP24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 342)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(62, 13)
        Me.Label5.TabIndex = 334
        Me.Label5.Text = "placeholder"
        '
        'NP11
        '
        Me.NP11.Location = New System.Drawing.Point(29, 289)
        Me.NP11.Name = "NP11"
        Me.NP11.Size = New System.Drawing.Size(25, 25)
        Me.NP11.TabIndex = 333
        Me.NP11.TabStop = False
        '
        'NP21
        '
        Me.NP21.Location = New System.Drawing.Point(60, 289)
        Me.NP21.Name = "NP21"
        Me.NP21.Size = New System.Drawing.Size(25, 25)
        Me.NP21.TabIndex = 332
        Me.NP21.TabStop = False
        '
        'NP12
        '
        Me.NP12.BackColor = System.Drawing.SystemColors.Control
        Me.NP12.Location = New System.Drawing.Point(29, 320)
        Me.NP12.Name = "NP12"
        Me.NP12.Size = New System.Drawing.Size(25, 25)
        Me.NP12.TabIndex = 331
        Me.NP12.TabStop = False
        '
        'NP22
        '
        Me.NP22.BackColor = System.Drawing.SystemColors.Control
        Me.NP22.Location = New System.Drawing.Point(60, 320)
        Me.NP22.Name = "NP22"
        Me.NP22.Size = New System.Drawing.Size(25, 25)
        Me.NP22.TabIndex = 330
        Me.NP22.TabStop = False
        '
        'NP13
        '
        Me.NP13.BackColor = System.Drawing.SystemColors.Control
        Me.NP13.Location = New System.Drawing.Point(29, 351)
        Me.NP13.Name = "NP13"
        Me.NP13.Size = New System.Drawing.Size(25, 25)
        Me.NP13.TabIndex = 329
        Me.NP13.TabStop = False
        '
        'NP23
        '
        Me.NP23.BackColor = System.Drawing.SystemColors.Control
        Me.NP23.Location = New System.Drawing.Point(60, 351)
        Me.NP23.Name = "NP23"
        Me.NP23.Size = New System.Drawing.Size(25, 25)
        Me.NP23.TabIndex = 328
        Me.NP23.TabStop = False
        '
        'NP14
        '
        Me.NP14.BackColor = System.Drawing.SystemColors.Control
        Me.NP14.Location = New System.Drawing.Point(29, 382)
        Me.NP14.Name = "NP14"
        Me.NP14.Size = New System.Drawing.Size(25, 25)
        Me.NP14.TabIndex = 327
        Me.NP14.TabStop = False
        '
        'NP24
        '
        Me.NP24.BackColor = System.Drawing.SystemColors.Control
        Me.NP24.Location = New System.Drawing.Point(60, 382)
        Me.NP24.Name = "NP24"
        Me.NP24.Size = New System.Drawing.Size(25, 25)
        Me.NP24.TabIndex = 326
        Me.NP24.TabStop = False
        '
        'LBLlevel
        '
        Me.LBLlevel.AutoSize = True
        Me.LBLlevel.Location = New System.Drawing.Point(41, 214)
        Me.LBLlevel.Name = "LBLlevel"
        Me.LBLlevel.Size = New System.Drawing.Size(62, 13)
        Me.LBLlevel.TabIndex = 325
        Me.LBLlevel.Text = "placeholder"
        '
        'LBLrows
        '
        Me.LBLrows.AutoSize = True
        Me.LBLrows.Location = New System.Drawing.Point(41, 132)
        Me.LBLrows.Name = "LBLrows"
        Me.LBLrows.Size = New System.Drawing.Size(62, 13)
        Me.LBLrows.TabIndex = 324
        Me.LBLrows.Text = "placeholder"
        '
        'LBLscore
        '
        Me.LBLscore.AutoSize = True
        Me.LBLscore.Location = New System.Drawing.Point(41, 50)
        Me.LBLscore.Name = "LBLscore"
        Me.LBLscore.Size = New System.Drawing.Size(62, 13)
        Me.LBLscore.TabIndex = 323
        Me.LBLscore.Text = "placeholder"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.Location = New System.Drawing.Point(15, 255)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(67, 17)
        Me.label4.TabIndex = 322
        Me.label4.Text = "next piece:"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(12, 173)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(38, 17)
        Me.label3.TabIndex = 321
        Me.label3.Text = "level:"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(12, 91)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(94, 17)
        Me.label2.TabIndex = 320
        Me.label2.Text = "rows wiped out:"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Impact", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(12, 9)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(42, 17)
        Me.label1.TabIndex = 319
        Me.label1.Text = "score:"
        '
        'PB31
        '
        Me.PB31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB31.Location = New System.Drawing.Point(213, 19)
        Me.PB31.Name = "PB31"
        Me.PB31.Size = New System.Drawing.Size(35, 35)
        Me.PB31.TabIndex = 318
        Me.PB31.TabStop = False
        '
        'PB41
        '
        Me.PB41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB41.Location = New System.Drawing.Point(254, 19)
        Me.PB41.Name = "PB41"
        Me.PB41.Size = New System.Drawing.Size(35, 35)
        Me.PB41.TabIndex = 317
        Me.PB41.TabStop = False
        '
        'PB51
        '
        Me.PB51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB51.Location = New System.Drawing.Point(295, 19)
        Me.PB51.Name = "PB51"
        Me.PB51.Size = New System.Drawing.Size(35, 35)
        Me.PB51.TabIndex = 316
        Me.PB51.TabStop = False
        '
        'PB61
        '
        Me.PB61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB61.Location = New System.Drawing.Point(336, 19)
        Me.PB61.Name = "PB61"
        Me.PB61.Size = New System.Drawing.Size(35, 35)
        Me.PB61.TabIndex = 315
        Me.PB61.TabStop = False
        '
        'PB71
        '
        Me.PB71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB71.Location = New System.Drawing.Point(377, 19)
        Me.PB71.Name = "PB71"
        Me.PB71.Size = New System.Drawing.Size(35, 35)
        Me.PB71.TabIndex = 314
        Me.PB71.TabStop = False
        '
        'PB81
        '
        Me.PB81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB81.Location = New System.Drawing.Point(418, 19)
        Me.PB81.Name = "PB81"
        Me.PB81.Size = New System.Drawing.Size(35, 35)
        Me.PB81.TabIndex = 313
        Me.PB81.TabStop = False
        '
        'PB21
        '
        Me.PB21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB21.Location = New System.Drawing.Point(172, 19)
        Me.PB21.Name = "PB21"
        Me.PB21.Size = New System.Drawing.Size(35, 35)
        Me.PB21.TabIndex = 312
        Me.PB21.TabStop = False
        '
        'PB11
        '
        Me.PB11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB11.Location = New System.Drawing.Point(131, 19)
        Me.PB11.Name = "PB11"
        Me.PB11.Size = New System.Drawing.Size(35, 35)
        Me.PB11.TabIndex = 311
        Me.PB11.TabStop = False
        '
        'PB32
        '
        Me.PB32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB32.Location = New System.Drawing.Point(213, 60)
        Me.PB32.Name = "PB32"
        Me.PB32.Size = New System.Drawing.Size(35, 35)
        Me.PB32.TabIndex = 310
        Me.PB32.TabStop = False
        '
        'PB42
        '
        Me.PB42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB42.Location = New System.Drawing.Point(254, 60)
        Me.PB42.Name = "PB42"
        Me.PB42.Size = New System.Drawing.Size(35, 35)
        Me.PB42.TabIndex = 309
        Me.PB42.TabStop = False
        '
        'PB52
        '
        Me.PB52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB52.Location = New System.Drawing.Point(295, 60)
        Me.PB52.Name = "PB52"
        Me.PB52.Size = New System.Drawing.Size(35, 35)
        Me.PB52.TabIndex = 308
        Me.PB52.TabStop = False
        '
        'PB62
        '
        Me.PB62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB62.Location = New System.Drawing.Point(336, 60)
        Me.PB62.Name = "PB62"
        Me.PB62.Size = New System.Drawing.Size(35, 35)
        Me.PB62.TabIndex = 307
        Me.PB62.TabStop = False
        '
        'PB72
        '
        Me.PB72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB72.Location = New System.Drawing.Point(377, 60)
        Me.PB72.Name = "PB72"
        Me.PB72.Size = New System.Drawing.Size(35, 35)
        Me.PB72.TabIndex = 306
        Me.PB72.TabStop = False
        '
        'PB82
        '
        Me.PB82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB82.Location = New System.Drawing.Point(418, 60)
        Me.PB82.Name = "PB82"
        Me.PB82.Size = New System.Drawing.Size(35, 35)
        Me.PB82.TabIndex = 305
        Me.PB82.TabStop = False
        '
        'PB22
        '
        Me.PB22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB22.Location = New System.Drawing.Point(172, 60)
        Me.PB22.Name = "PB22"
        Me.PB22.Size = New System.Drawing.Size(35, 35)
        Me.PB22.TabIndex = 304
        Me.PB22.TabStop = False
        '
        'PB12
        '
        Me.PB12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB12.Location = New System.Drawing.Point(131, 60)
        Me.PB12.Name = "PB12"
        Me.PB12.Size = New System.Drawing.Size(35, 35)
        Me.PB12.TabIndex = 303
        Me.PB12.TabStop = False
        '
        'PB33
        '
        Me.PB33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB33.Location = New System.Drawing.Point(213, 101)
        Me.PB33.Name = "PB33"
        Me.PB33.Size = New System.Drawing.Size(35, 35)
        Me.PB33.TabIndex = 302
        Me.PB33.TabStop = False
        '
        'PB43
        '
        Me.PB43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB43.Location = New System.Drawing.Point(254, 101)
        Me.PB43.Name = "PB43"
        Me.PB43.Size = New System.Drawing.Size(35, 35)
        Me.PB43.TabIndex = 301
        Me.PB43.TabStop = False
        '
        'PB53
        '
        Me.PB53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB53.Location = New System.Drawing.Point(295, 101)
        Me.PB53.Name = "PB53"
        Me.PB53.Size = New System.Drawing.Size(35, 35)
        Me.PB53.TabIndex = 300
        Me.PB53.TabStop = False
        '
        'PB63
        '
        Me.PB63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB63.Location = New System.Drawing.Point(336, 101)
        Me.PB63.Name = "PB63"
        Me.PB63.Size = New System.Drawing.Size(35, 35)
        Me.PB63.TabIndex = 299
        Me.PB63.TabStop = False
        '
        'PB73
        '
        Me.PB73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB73.Location = New System.Drawing.Point(377, 101)
        Me.PB73.Name = "PB73"
        Me.PB73.Size = New System.Drawing.Size(35, 35)
        Me.PB73.TabIndex = 298
        Me.PB73.TabStop = False
        '
        'PB83
        '
        Me.PB83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB83.Location = New System.Drawing.Point(418, 101)
        Me.PB83.Name = "PB83"
        Me.PB83.Size = New System.Drawing.Size(35, 35)
        Me.PB83.TabIndex = 297
        Me.PB83.TabStop = False
        '
        'PB23
        '
        Me.PB23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB23.Location = New System.Drawing.Point(172, 101)
        Me.PB23.Name = "PB23"
        Me.PB23.Size = New System.Drawing.Size(35, 35)
        Me.PB23.TabIndex = 296
        Me.PB23.TabStop = False
        '
        'PB13
        '
        Me.PB13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB13.Location = New System.Drawing.Point(131, 101)
        Me.PB13.Name = "PB13"
        Me.PB13.Size = New System.Drawing.Size(35, 35)
        Me.PB13.TabIndex = 295
        Me.PB13.TabStop = False
        '
        'PB34
        '
        Me.PB34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB34.Location = New System.Drawing.Point(213, 142)
        Me.PB34.Name = "PB34"
        Me.PB34.Size = New System.Drawing.Size(35, 35)
        Me.PB34.TabIndex = 294
        Me.PB34.TabStop = False
        '
        'PB44
        '
        Me.PB44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB44.Location = New System.Drawing.Point(254, 142)
        Me.PB44.Name = "PB44"
        Me.PB44.Size = New System.Drawing.Size(35, 35)
        Me.PB44.TabIndex = 293
        Me.PB44.TabStop = False
        '
        'PB54
        '
        Me.PB54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB54.Location = New System.Drawing.Point(295, 142)
        Me.PB54.Name = "PB54"
        Me.PB54.Size = New System.Drawing.Size(35, 35)
        Me.PB54.TabIndex = 292
        Me.PB54.TabStop = False
        '
        'PB64
        '
        Me.PB64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB64.Location = New System.Drawing.Point(336, 142)
        Me.PB64.Name = "PB64"
        Me.PB64.Size = New System.Drawing.Size(35, 35)
        Me.PB64.TabIndex = 291
        Me.PB64.TabStop = False
        '
        'PB74
        '
        Me.PB74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB74.Location = New System.Drawing.Point(377, 142)
        Me.PB74.Name = "PB74"
        Me.PB74.Size = New System.Drawing.Size(35, 35)
        Me.PB74.TabIndex = 290
        Me.PB74.TabStop = False
        '
        'PB84
        '
        Me.PB84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB84.Location = New System.Drawing.Point(418, 142)
        Me.PB84.Name = "PB84"
        Me.PB84.Size = New System.Drawing.Size(35, 35)
        Me.PB84.TabIndex = 289
        Me.PB84.TabStop = False
        '
        'PB24
        '
        Me.PB24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB24.Location = New System.Drawing.Point(172, 142)
        Me.PB24.Name = "PB24"
        Me.PB24.Size = New System.Drawing.Size(35, 35)
        Me.PB24.TabIndex = 288
        Me.PB24.TabStop = False
        '
        'PB14
        '
        Me.PB14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB14.Location = New System.Drawing.Point(131, 142)
        Me.PB14.Name = "PB14"
        Me.PB14.Size = New System.Drawing.Size(35, 35)
        Me.PB14.TabIndex = 287
        Me.PB14.TabStop = False
        '
        'PB35
        '
        Me.PB35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB35.Location = New System.Drawing.Point(213, 183)
        Me.PB35.Name = "PB35"
        Me.PB35.Size = New System.Drawing.Size(35, 35)
        Me.PB35.TabIndex = 286
        Me.PB35.TabStop = False
        '
        'PB45
        '
        Me.PB45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB45.Location = New System.Drawing.Point(254, 183)
        Me.PB45.Name = "PB45"
        Me.PB45.Size = New System.Drawing.Size(35, 35)
        Me.PB45.TabIndex = 285
        Me.PB45.TabStop = False
        '
        'PB55
        '
        Me.PB55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB55.Location = New System.Drawing.Point(295, 183)
        Me.PB55.Name = "PB55"
        Me.PB55.Size = New System.Drawing.Size(35, 35)
        Me.PB55.TabIndex = 284
        Me.PB55.TabStop = False
        '
        'PB65
        '
        Me.PB65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB65.Location = New System.Drawing.Point(336, 183)
        Me.PB65.Name = "PB65"
        Me.PB65.Size = New System.Drawing.Size(35, 35)
        Me.PB65.TabIndex = 283
        Me.PB65.TabStop = False
        '
        'PB75
        '
        Me.PB75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB75.Location = New System.Drawing.Point(377, 183)
        Me.PB75.Name = "PB75"
        Me.PB75.Size = New System.Drawing.Size(35, 35)
        Me.PB75.TabIndex = 282
        Me.PB75.TabStop = False
        '
        'PB85
        '
        Me.PB85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB85.Location = New System.Drawing.Point(418, 183)
        Me.PB85.Name = "PB85"
        Me.PB85.Size = New System.Drawing.Size(35, 35)
        Me.PB85.TabIndex = 281
        Me.PB85.TabStop = False
        '
        'PB25
        '
        Me.PB25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB25.Location = New System.Drawing.Point(172, 183)
        Me.PB25.Name = "PB25"
        Me.PB25.Size = New System.Drawing.Size(35, 35)
        Me.PB25.TabIndex = 280
        Me.PB25.TabStop = False
        '
        'PB15
        '
        Me.PB15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB15.Location = New System.Drawing.Point(131, 183)
        Me.PB15.Name = "PB15"
        Me.PB15.Size = New System.Drawing.Size(35, 35)
        Me.PB15.TabIndex = 279
        Me.PB15.TabStop = False
        '
        'PB36
        '
        Me.PB36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB36.Location = New System.Drawing.Point(213, 224)
        Me.PB36.Name = "PB36"
        Me.PB36.Size = New System.Drawing.Size(35, 35)
        Me.PB36.TabIndex = 278
        Me.PB36.TabStop = False
        '
        'PB46
        '
        Me.PB46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB46.Location = New System.Drawing.Point(254, 224)
        Me.PB46.Name = "PB46"
        Me.PB46.Size = New System.Drawing.Size(35, 35)
        Me.PB46.TabIndex = 277
        Me.PB46.TabStop = False
        '
        'PB56
        '
        Me.PB56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB56.Location = New System.Drawing.Point(295, 224)
        Me.PB56.Name = "PB56"
        Me.PB56.Size = New System.Drawing.Size(35, 35)
        Me.PB56.TabIndex = 276
        Me.PB56.TabStop = False
        '
        'PB66
        '
        Me.PB66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB66.Location = New System.Drawing.Point(336, 224)
        Me.PB66.Name = "PB66"
        Me.PB66.Size = New System.Drawing.Size(35, 35)
        Me.PB66.TabIndex = 275
        Me.PB66.TabStop = False
        '
        'PB76
        '
        Me.PB76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB76.Location = New System.Drawing.Point(377, 224)
        Me.PB76.Name = "PB76"
        Me.PB76.Size = New System.Drawing.Size(35, 35)
        Me.PB76.TabIndex = 274
        Me.PB76.TabStop = False
        '
        'PB86
        '
        Me.PB86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB86.Location = New System.Drawing.Point(418, 224)
        Me.PB86.Name = "PB86"
        Me.PB86.Size = New System.Drawing.Size(35, 35)
        Me.PB86.TabIndex = 273
        Me.PB86.TabStop = False
        '
        'PB26
        '
        Me.PB26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB26.Location = New System.Drawing.Point(172, 224)
        Me.PB26.Name = "PB26"
        Me.PB26.Size = New System.Drawing.Size(35, 35)
        Me.PB26.TabIndex = 272
        Me.PB26.TabStop = False
        '
        'PB16
        '
        Me.PB16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB16.Location = New System.Drawing.Point(131, 224)
        Me.PB16.Name = "PB16"
        Me.PB16.Size = New System.Drawing.Size(35, 35)
        Me.PB16.TabIndex = 271
        Me.PB16.TabStop = False
        '
        'PB37
        '
        Me.PB37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB37.Location = New System.Drawing.Point(213, 265)
        Me.PB37.Name = "PB37"
        Me.PB37.Size = New System.Drawing.Size(35, 35)
        Me.PB37.TabIndex = 270
        Me.PB37.TabStop = False
        '
        'PB47
        '
        Me.PB47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB47.Location = New System.Drawing.Point(254, 265)
        Me.PB47.Name = "PB47"
        Me.PB47.Size = New System.Drawing.Size(35, 35)
        Me.PB47.TabIndex = 269
        Me.PB47.TabStop = False
        '
        'PB57
        '
        Me.PB57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB57.Location = New System.Drawing.Point(295, 265)
        Me.PB57.Name = "PB57"
        Me.PB57.Size = New System.Drawing.Size(35, 35)
        Me.PB57.TabIndex = 268
        Me.PB57.TabStop = False
        '
        'PB67
        '
        Me.PB67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB67.Location = New System.Drawing.Point(336, 265)
        Me.PB67.Name = "PB67"
        Me.PB67.Size = New System.Drawing.Size(35, 35)
        Me.PB67.TabIndex = 267
        Me.PB67.TabStop = False
        '
        'PB77
        '
        Me.PB77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB77.Location = New System.Drawing.Point(377, 265)
        Me.PB77.Name = "PB77"
        Me.PB77.Size = New System.Drawing.Size(35, 35)
        Me.PB77.TabIndex = 266
        Me.PB77.TabStop = False
        '
        'PB87
        '
        Me.PB87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB87.Location = New System.Drawing.Point(418, 265)
        Me.PB87.Name = "PB87"
        Me.PB87.Size = New System.Drawing.Size(35, 35)
        Me.PB87.TabIndex = 265
        Me.PB87.TabStop = False
        '
        'PB27
        '
        Me.PB27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB27.Location = New System.Drawing.Point(172, 265)
        Me.PB27.Name = "PB27"
        Me.PB27.Size = New System.Drawing.Size(35, 35)
        Me.PB27.TabIndex = 264
        Me.PB27.TabStop = False
        '
        'PB17
        '
        Me.PB17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB17.Location = New System.Drawing.Point(131, 265)
        Me.PB17.Name = "PB17"
        Me.PB17.Size = New System.Drawing.Size(35, 35)
        Me.PB17.TabIndex = 263
        Me.PB17.TabStop = False
        '
        'PB38
        '
        Me.PB38.BackColor = System.Drawing.SystemColors.Control
        Me.PB38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB38.Location = New System.Drawing.Point(213, 306)
        Me.PB38.Name = "PB38"
        Me.PB38.Size = New System.Drawing.Size(35, 35)
        Me.PB38.TabIndex = 262
        Me.PB38.TabStop = False
        '
        'PB48
        '
        Me.PB48.BackColor = System.Drawing.SystemColors.Control
        Me.PB48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB48.Location = New System.Drawing.Point(254, 306)
        Me.PB48.Name = "PB48"
        Me.PB48.Size = New System.Drawing.Size(35, 35)
        Me.PB48.TabIndex = 261
        Me.PB48.TabStop = False
        '
        'PB58
        '
        Me.PB58.BackColor = System.Drawing.SystemColors.Control
        Me.PB58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB58.Location = New System.Drawing.Point(295, 306)
        Me.PB58.Name = "PB58"
        Me.PB58.Size = New System.Drawing.Size(35, 35)
        Me.PB58.TabIndex = 260
        Me.PB58.TabStop = False
        '
        'PB68
        '
        Me.PB68.BackColor = System.Drawing.SystemColors.Control
        Me.PB68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB68.Location = New System.Drawing.Point(336, 306)
        Me.PB68.Name = "PB68"
        Me.PB68.Size = New System.Drawing.Size(35, 35)
        Me.PB68.TabIndex = 259
        Me.PB68.TabStop = False
        '
        'PB78
        '
        Me.PB78.BackColor = System.Drawing.SystemColors.Control
        Me.PB78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB78.Location = New System.Drawing.Point(377, 306)
        Me.PB78.Name = "PB78"
        Me.PB78.Size = New System.Drawing.Size(35, 35)
        Me.PB78.TabIndex = 258
        Me.PB78.TabStop = False
        '
        'PB88
        '
        Me.PB88.BackColor = System.Drawing.SystemColors.Control
        Me.PB88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB88.Location = New System.Drawing.Point(418, 306)
        Me.PB88.Name = "PB88"
        Me.PB88.Size = New System.Drawing.Size(35, 35)
        Me.PB88.TabIndex = 257
        Me.PB88.TabStop = False
        '
        'PB28
        '
        Me.PB28.BackColor = System.Drawing.SystemColors.Control
        Me.PB28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB28.Location = New System.Drawing.Point(172, 306)
        Me.PB28.Name = "PB28"
        Me.PB28.Size = New System.Drawing.Size(35, 35)
        Me.PB28.TabIndex = 256
        Me.PB28.TabStop = False
        '
        'PB18
        '
        Me.PB18.BackColor = System.Drawing.SystemColors.Control
        Me.PB18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB18.Location = New System.Drawing.Point(131, 306)
        Me.PB18.Name = "PB18"
        Me.PB18.Size = New System.Drawing.Size(35, 35)
        Me.PB18.TabIndex = 255
        Me.PB18.TabStop = False
        '
        'PB39
        '
        Me.PB39.BackColor = System.Drawing.SystemColors.Control
        Me.PB39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB39.Location = New System.Drawing.Point(213, 347)
        Me.PB39.Name = "PB39"
        Me.PB39.Size = New System.Drawing.Size(35, 35)
        Me.PB39.TabIndex = 254
        Me.PB39.TabStop = False
        '
        'PB49
        '
        Me.PB49.BackColor = System.Drawing.SystemColors.Control
        Me.PB49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB49.Location = New System.Drawing.Point(254, 347)
        Me.PB49.Name = "PB49"
        Me.PB49.Size = New System.Drawing.Size(35, 35)
        Me.PB49.TabIndex = 253
        Me.PB49.TabStop = False
        '
        'PB59
        '
        Me.PB59.BackColor = System.Drawing.SystemColors.Control
        Me.PB59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB59.Location = New System.Drawing.Point(295, 347)
        Me.PB59.Name = "PB59"
        Me.PB59.Size = New System.Drawing.Size(35, 35)
        Me.PB59.TabIndex = 252
        Me.PB59.TabStop = False
        '
        'PB69
        '
        Me.PB69.BackColor = System.Drawing.SystemColors.Control
        Me.PB69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB69.Location = New System.Drawing.Point(336, 347)
        Me.PB69.Name = "PB69"
        Me.PB69.Size = New System.Drawing.Size(35, 35)
        Me.PB69.TabIndex = 251
        Me.PB69.TabStop = False
        '
        'PB79
        '
        Me.PB79.BackColor = System.Drawing.SystemColors.Control
        Me.PB79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB79.Location = New System.Drawing.Point(377, 347)
        Me.PB79.Name = "PB79"
        Me.PB79.Size = New System.Drawing.Size(35, 35)
        Me.PB79.TabIndex = 250
        Me.PB79.TabStop = False
        '
        'PB89
        '
        Me.PB89.BackColor = System.Drawing.SystemColors.Control
        Me.PB89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB89.Location = New System.Drawing.Point(418, 347)
        Me.PB89.Name = "PB89"
        Me.PB89.Size = New System.Drawing.Size(35, 35)
        Me.PB89.TabIndex = 249
        Me.PB89.TabStop = False
        '
        'PB29
        '
        Me.PB29.BackColor = System.Drawing.SystemColors.Control
        Me.PB29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB29.Location = New System.Drawing.Point(172, 347)
        Me.PB29.Name = "PB29"
        Me.PB29.Size = New System.Drawing.Size(35, 35)
        Me.PB29.TabIndex = 248
        Me.PB29.TabStop = False
        '
        'PB19
        '
        Me.PB19.BackColor = System.Drawing.SystemColors.Control
        Me.PB19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PB19.Location = New System.Drawing.Point(131, 347)
        Me.PB19.Name = "PB19"
        Me.PB19.Size = New System.Drawing.Size(35, 35)
        Me.PB19.TabIndex = 247
        Me.PB19.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(469, 423)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.NP11)
        Me.Controls.Add(Me.NP21)
        Me.Controls.Add(Me.NP12)
        Me.Controls.Add(Me.NP22)
        Me.Controls.Add(Me.NP13)
        Me.Controls.Add(Me.NP23)
        Me.Controls.Add(Me.NP14)
        Me.Controls.Add(Me.NP24)
        Me.Controls.Add(Me.LBLlevel)
        Me.Controls.Add(Me.LBLrows)
        Me.Controls.Add(Me.LBLscore)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.PB31)
        Me.Controls.Add(Me.PB41)
        Me.Controls.Add(Me.PB51)
        Me.Controls.Add(Me.PB61)
        Me.Controls.Add(Me.PB71)
        Me.Controls.Add(Me.PB81)
        Me.Controls.Add(Me.PB21)
        Me.Controls.Add(Me.PB11)
        Me.Controls.Add(Me.PB32)
        Me.Controls.Add(Me.PB42)
        Me.Controls.Add(Me.PB52)
        Me.Controls.Add(Me.PB62)
        Me.Controls.Add(Me.PB72)
        Me.Controls.Add(Me.PB82)
        Me.Controls.Add(Me.PB22)
        Me.Controls.Add(Me.PB12)
        Me.Controls.Add(Me.PB33)
        Me.Controls.Add(Me.PB43)
        Me.Controls.Add(Me.PB53)
        Me.Controls.Add(Me.PB63)
        Me.Controls.Add(Me.PB73)
        Me.Controls.Add(Me.PB83)
        Me.Controls.Add(Me.PB23)
        Me.Controls.Add(Me.PB13)
        Me.Controls.Add(Me.PB34)
        Me.Controls.Add(Me.PB44)
        Me.Controls.Add(Me.PB54)
        Me.Controls.Add(Me.PB64)
        Me.Controls.Add(Me.PB74)
        Me.Controls.Add(Me.PB84)
        Me.Controls.Add(Me.PB24)
        Me.Controls.Add(Me.PB14)
        Me.Controls.Add(Me.PB35)
        Me.Controls.Add(Me.PB45)
        Me.Controls.Add(Me.PB55)
        Me.Controls.Add(Me.PB65)
        Me.Controls.Add(Me.PB75)
        Me.Controls.Add(Me.PB85)
        Me.Controls.Add(Me.PB25)
        Me.Controls.Add(Me.PB15)
        Me.Controls.Add(Me.PB36)
        Me.Controls.Add(Me.PB46)
        Me.Controls.Add(Me.PB56)
        Me.Controls.Add(Me.PB66)
        Me.Controls.Add(Me.PB76)
        Me.Controls.Add(Me.PB86)
        Me.Controls.Add(Me.PB26)
        Me.Controls.Add(Me.PB16)
        Me.Controls.Add(Me.PB37)
        Me.Controls.Add(Me.PB47)
        Me.Controls.Add(Me.PB57)
        Me.Controls.Add(Me.PB67)
        Me.Controls.Add(Me.PB77)
        Me.Controls.Add(Me.PB87)
        Me.Controls.Add(Me.PB27)
        Me.Controls.Add(Me.PB17)
        Me.Controls.Add(Me.PB38)
        Me.Controls.Add(Me.PB48)
        Me.Controls.Add(Me.PB58)
        Me.Controls.Add(Me.PB68)
        Me.Controls.Add(Me.PB78)
        Me.Controls.Add(Me.PB88)
        Me.Controls.Add(Me.PB28)
        Me.Controls.Add(Me.PB18)
        Me.Controls.Add(Me.PB39)
        Me.Controls.Add(Me.PB49)
        Me.Controls.Add(Me.PB59)
        Me.Controls.Add(Me.PB69)
        Me.Controls.Add(Me.PB79)
        Me.Controls.Add(Me.PB89)
        Me.Controls.Add(Me.PB29)
        Me.Controls.Add(Me.PB19)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.NP11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NP21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NP12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NP22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NP13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NP23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NP14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NP24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NP11 As System.Windows.Forms.PictureBox
    Friend WithEvents NP21 As System.Windows.Forms.PictureBox
    Friend WithEvents NP12 As System.Windows.Forms.PictureBox
    Friend WithEvents NP22 As System.Windows.Forms.PictureBox
    Friend WithEvents NP13 As System.Windows.Forms.PictureBox
    Friend WithEvents NP23 As System.Windows.Forms.PictureBox
    Friend WithEvents NP14 As System.Windows.Forms.PictureBox
    Friend WithEvents NP24 As System.Windows.Forms.PictureBox
    Friend WithEvents LBLlevel As System.Windows.Forms.Label
    Friend WithEvents LBLrows As System.Windows.Forms.Label
    Friend WithEvents LBLscore As System.Windows.Forms.Label
    Friend WithEvents label4 As System.Windows.Forms.Label
    Friend WithEvents label3 As System.Windows.Forms.Label
    Friend WithEvents label2 As System.Windows.Forms.Label
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents PB31 As System.Windows.Forms.PictureBox
    Friend WithEvents PB41 As System.Windows.Forms.PictureBox
    Friend WithEvents PB51 As System.Windows.Forms.PictureBox
    Friend WithEvents PB61 As System.Windows.Forms.PictureBox
    Friend WithEvents PB71 As System.Windows.Forms.PictureBox
    Friend WithEvents PB81 As System.Windows.Forms.PictureBox
    Friend WithEvents PB21 As System.Windows.Forms.PictureBox
    Friend WithEvents PB11 As System.Windows.Forms.PictureBox
    Friend WithEvents PB32 As System.Windows.Forms.PictureBox
    Friend WithEvents PB42 As System.Windows.Forms.PictureBox
    Friend WithEvents PB52 As System.Windows.Forms.PictureBox
    Friend WithEvents PB62 As System.Windows.Forms.PictureBox
    Friend WithEvents PB72 As System.Windows.Forms.PictureBox
    Friend WithEvents PB82 As System.Windows.Forms.PictureBox
    Friend WithEvents PB22 As System.Windows.Forms.PictureBox
    Friend WithEvents PB12 As System.Windows.Forms.PictureBox
    Friend WithEvents PB33 As System.Windows.Forms.PictureBox
    Friend WithEvents PB43 As System.Windows.Forms.PictureBox
    Friend WithEvents PB53 As System.Windows.Forms.PictureBox
    Friend WithEvents PB63 As System.Windows.Forms.PictureBox
    Friend WithEvents PB73 As System.Windows.Forms.PictureBox
    Friend WithEvents PB83 As System.Windows.Forms.PictureBox
    Friend WithEvents PB23 As System.Windows.Forms.PictureBox
    Friend WithEvents PB13 As System.Windows.Forms.PictureBox
    Friend WithEvents PB34 As System.Windows.Forms.PictureBox
    Friend WithEvents PB44 As System.Windows.Forms.PictureBox
    Friend WithEvents PB54 As System.Windows.Forms.PictureBox
    Friend WithEvents PB64 As System.Windows.Forms.PictureBox
    Friend WithEvents PB74 As System.Windows.Forms.PictureBox
    Friend WithEvents PB84 As System.Windows.Forms.PictureBox
    Friend WithEvents PB24 As System.Windows.Forms.PictureBox
    Friend WithEvents PB14 As System.Windows.Forms.PictureBox
    Friend WithEvents PB35 As System.Windows.Forms.PictureBox
    Friend WithEvents PB45 As System.Windows.Forms.PictureBox
    Friend WithEvents PB55 As System.Windows.Forms.PictureBox
    Friend WithEvents PB65 As System.Windows.Forms.PictureBox
    Friend WithEvents PB75 As System.Windows.Forms.PictureBox
    Friend WithEvents PB85 As System.Windows.Forms.PictureBox
    Friend WithEvents PB25 As System.Windows.Forms.PictureBox
    Friend WithEvents PB15 As System.Windows.Forms.PictureBox
    Friend WithEvents PB36 As System.Windows.Forms.PictureBox
    Friend WithEvents PB46 As System.Windows.Forms.PictureBox
    Friend WithEvents PB56 As System.Windows.Forms.PictureBox
    Friend WithEvents PB66 As System.Windows.Forms.PictureBox
    Friend WithEvents PB76 As System.Windows.Forms.PictureBox
    Friend WithEvents PB86 As System.Windows.Forms.PictureBox
    Friend WithEvents PB26 As System.Windows.Forms.PictureBox
    Friend WithEvents PB16 As System.Windows.Forms.PictureBox
    Friend WithEvents PB37 As System.Windows.Forms.PictureBox
    Friend WithEvents PB47 As System.Windows.Forms.PictureBox
    Friend WithEvents PB57 As System.Windows.Forms.PictureBox
    Friend WithEvents PB67 As System.Windows.Forms.PictureBox
    Friend WithEvents PB77 As System.Windows.Forms.PictureBox
    Friend WithEvents PB87 As System.Windows.Forms.PictureBox
    Friend WithEvents PB27 As System.Windows.Forms.PictureBox
    Friend WithEvents PB17 As System.Windows.Forms.PictureBox
    Friend WithEvents PB38 As System.Windows.Forms.PictureBox
    Friend WithEvents PB48 As System.Windows.Forms.PictureBox
    Friend WithEvents PB58 As System.Windows.Forms.PictureBox
    Friend WithEvents PB68 As System.Windows.Forms.PictureBox
    Friend WithEvents PB78 As System.Windows.Forms.PictureBox
    Friend WithEvents PB88 As System.Windows.Forms.PictureBox
    Friend WithEvents PB28 As System.Windows.Forms.PictureBox
    Friend WithEvents PB18 As System.Windows.Forms.PictureBox
    Friend WithEvents PB39 As System.Windows.Forms.PictureBox
    Friend WithEvents PB49 As System.Windows.Forms.PictureBox
    Friend WithEvents PB59 As System.Windows.Forms.PictureBox
    Friend WithEvents PB69 As System.Windows.Forms.PictureBox
    Friend WithEvents PB79 As System.Windows.Forms.PictureBox
    Friend WithEvents PB89 As System.Windows.Forms.PictureBox
    Friend WithEvents PB29 As System.Windows.Forms.PictureBox
    Friend WithEvents PB19 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
