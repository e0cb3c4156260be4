<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cwar
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cwar))
        Me.t1 = New System.Windows.Forms.PictureBox
        Me.t2 = New System.Windows.Forms.PictureBox
        Me.t3 = New System.Windows.Forms.PictureBox
        Me.t4 = New System.Windows.Forms.PictureBox
        Me.t5 = New System.Windows.Forms.PictureBox
        Me.t6 = New System.Windows.Forms.PictureBox
        Me.t7 = New System.Windows.Forms.PictureBox
        Me.t8 = New System.Windows.Forms.PictureBox
        Me.t9 = New System.Windows.Forms.PictureBox
        Me.deme1 = New System.Windows.Forms.PictureBox
        Me.deme2 = New System.Windows.Forms.PictureBox
        Me.c9 = New System.Windows.Forms.PictureBox
        Me.c8 = New System.Windows.Forms.PictureBox
        Me.c7 = New System.Windows.Forms.PictureBox
        Me.c6 = New System.Windows.Forms.PictureBox
        Me.c5 = New System.Windows.Forms.PictureBox
        Me.c4 = New System.Windows.Forms.PictureBox
        Me.c3 = New System.Windows.Forms.PictureBox
        Me.c2 = New System.Windows.Forms.PictureBox
        Me.c1 = New System.Windows.Forms.PictureBox
        Me.mask1 = New System.Windows.Forms.PictureBox
        Me.mask2 = New System.Windows.Forms.PictureBox
        Me.sen = New System.Windows.Forms.Timer(Me.components)
        Me.sen2 = New System.Windows.Forms.Timer(Me.components)
        Me.sen3 = New System.Windows.Forms.Timer(Me.components)
        Me.c11 = New System.Windows.Forms.PictureBox
        Me.c10 = New System.Windows.Forms.PictureBox
        Me.ten1 = New System.Windows.Forms.Label
        Me.ten2 = New System.Windows.Forms.Label
        Me.ten3 = New System.Windows.Forms.Label
        Me.han = New System.Windows.Forms.Timer(Me.components)
        Me.tenmetu1 = New System.Windows.Forms.Timer(Me.components)
        Me.tenmetu2 = New System.Windows.Forms.Timer(Me.components)
        Me.tened = New System.Windows.Forms.Timer(Me.components)
        Me.sen12 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cu = New System.Windows.Forms.Label
        Me.n1 = New System.Windows.Forms.PictureBox
        Me.pwin = New System.Windows.Forms.Label
        Me.cwin = New System.Windows.Forms.Label
        Me.le1 = New System.Windows.Forms.Label
        Me.le2 = New System.Windows.Forms.Label
        Me.le3 = New System.Windows.Forms.Label
        Me.draw = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.re = New System.Windows.Forms.Label
        Me.yonde = New System.Windows.Forms.Label
        Me.ariga = New System.Windows.Forms.PictureBox
        Me.setu = New System.Windows.Forms.Label
        Me.pl = New System.Windows.Forms.Button
        Me.kari = New System.Windows.Forms.PictureBox
        CType(Me.t1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.t9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deme1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.deme2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mask1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mask2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.c10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.n1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ariga, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kari, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        't1
        '
        Me.t1.BackgroundImage = My.Resources.Resources.t1
        Me.t1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.t1.Enabled = False
        Me.t1.Image = My.Resources.Resources.t1
        Me.t1.Location = New System.Drawing.Point(460, 362)
        Me.t1.Name = "t1"
        Me.t1.Size = New System.Drawing.Size(40, 56)
        Me.t1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.t1.TabIndex = 0
        Me.t1.TabStop = False
        Me.t1.Tag = "14"
        '
        't2
        '
        Me.t2.BackgroundImage = My.Resources.Resources.t2
        Me.t2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.t2.Enabled = False
        Me.t2.Image = My.Resources.Resources.t2
        Me.t2.Location = New System.Drawing.Point(92, 362)
        Me.t2.Name = "t2"
        Me.t2.Size = New System.Drawing.Size(40, 56)
        Me.t2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.t2.TabIndex = 1
        Me.t2.TabStop = False
        Me.t2.Tag = "2"
        '
        't3
        '
        Me.t3.BackgroundImage = My.Resources.Resources.t3
        Me.t3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.t3.Enabled = False
        Me.t3.Image = My.Resources.Resources.t3
        Me.t3.Location = New System.Drawing.Point(138, 362)
        Me.t3.Name = "t3"
        Me.t3.Size = New System.Drawing.Size(40, 56)
        Me.t3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.t3.TabIndex = 2
        Me.t3.TabStop = False
        Me.t3.Tag = "3"
        '
        't4
        '
        Me.t4.BackgroundImage = My.Resources.Resources.t4
        Me.t4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.t4.Enabled = False
        Me.t4.Image = My.Resources.Resources.t4
        Me.t4.Location = New System.Drawing.Point(184, 362)
        Me.t4.Name = "t4"
        Me.t4.Size = New System.Drawing.Size(40, 56)
        Me.t4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.t4.TabIndex = 3
        Me.t4.TabStop = False
        Me.t4.Tag = "4"
        '
        't5
        '
        Me.t5.BackgroundImage = My.Resources.Resources.t5
        Me.t5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.t5.Enabled = False
        Me.t5.Image = My.Resources.Resources.t5
        Me.t5.Location = New System.Drawing.Point(230, 362)
        Me.t5.Name = "t5"
        Me.t5.Size = New System.Drawing.Size(40, 56)
        Me.t5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.t5.TabIndex = 4
        Me.t5.TabStop = False
        Me.t5.Tag = "5"
        '
        't6
        '
        Me.t6.BackgroundImage = My.Resources.Resources.t6
        Me.t6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.t6.Enabled = False
        Me.t6.Image = My.Resources.Resources.t6
        Me.t6.Location = New System.Drawing.Point(276, 362)
        Me.t6.Name = "t6"
        Me.t6.Size = New System.Drawing.Size(40, 56)
        Me.t6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.t6.TabIndex = 5
        Me.t6.TabStop = False
        Me.t6.Tag = "6"
        '
        't7
        '
        Me.t7.BackgroundImage = My.Resources.Resources.t7
        Me.t7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.t7.Enabled = False
        Me.t7.Image = My.Resources.Resources.t7
        Me.t7.Location = New System.Drawing.Point(322, 362)
        Me.t7.Name = "t7"
        Me.t7.Size = New System.Drawing.Size(40, 56)
        Me.t7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.t7.TabIndex = 6
        Me.t7.TabStop = False
        Me.t7.Tag = "7"
        '
        't8
        '
        Me.t8.BackgroundImage = My.Resources.Resources.t8
        Me.t8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.t8.Enabled = False
        Me.t8.Image = My.Resources.Resources.t8
        Me.t8.Location = New System.Drawing.Point(368, 362)
        Me.t8.Name = "t8"
        Me.t8.Size = New System.Drawing.Size(40, 56)
        Me.t8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.t8.TabIndex = 7
        Me.t8.TabStop = False
        Me.t8.Tag = "8"
        '
        't9
        '
        Me.t9.BackgroundImage = My.Resources.Resources.t9
        Me.t9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.t9.Enabled = False
        Me.t9.Image = My.Resources.Resources.t9
        Me.t9.Location = New System.Drawing.Point(414, 362)
        Me.t9.Name = "t9"
        Me.t9.Size = New System.Drawing.Size(40, 56)
        Me.t9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.t9.TabIndex = 8
        Me.t9.TabStop = False
        Me.t9.Tag = "9"
        '
        'deme1
        '
        Me.deme1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.deme1.Location = New System.Drawing.Point(273, 249)
        Me.deme1.Name = "deme1"
        Me.deme1.Size = New System.Drawing.Size(50, 70)
        Me.deme1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.deme1.TabIndex = 9
        Me.deme1.TabStop = False
        '
        'deme2
        '
        Me.deme2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.deme2.Location = New System.Drawing.Point(273, 162)
        Me.deme2.Name = "deme2"
        Me.deme2.Size = New System.Drawing.Size(50, 70)
        Me.deme2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.deme2.TabIndex = 10
        Me.deme2.TabStop = False
        '
        'c9
        '
        Me.c9.BackgroundImage = My.Resources.Resources.c9
        Me.c9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c9.Image = My.Resources.Resources.c9
        Me.c9.Location = New System.Drawing.Point(414, 61)
        Me.c9.Name = "c9"
        Me.c9.Size = New System.Drawing.Size(40, 56)
        Me.c9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c9.TabIndex = 19
        Me.c9.TabStop = False
        Me.c9.Tag = "9"
        Me.c9.Visible = False
        '
        'c8
        '
        Me.c8.BackgroundImage = My.Resources.Resources.c8
        Me.c8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c8.Image = My.Resources.Resources.c8
        Me.c8.Location = New System.Drawing.Point(368, 61)
        Me.c8.Name = "c8"
        Me.c8.Size = New System.Drawing.Size(40, 56)
        Me.c8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c8.TabIndex = 18
        Me.c8.TabStop = False
        Me.c8.Tag = "8"
        Me.c8.Visible = False
        '
        'c7
        '
        Me.c7.BackgroundImage = My.Resources.Resources.c7
        Me.c7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c7.Image = My.Resources.Resources.c7
        Me.c7.Location = New System.Drawing.Point(322, 61)
        Me.c7.Name = "c7"
        Me.c7.Size = New System.Drawing.Size(40, 56)
        Me.c7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c7.TabIndex = 17
        Me.c7.TabStop = False
        Me.c7.Tag = "7"
        Me.c7.Visible = False
        '
        'c6
        '
        Me.c6.BackgroundImage = My.Resources.Resources.c6
        Me.c6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c6.Image = My.Resources.Resources.c6
        Me.c6.Location = New System.Drawing.Point(276, 61)
        Me.c6.Name = "c6"
        Me.c6.Size = New System.Drawing.Size(40, 56)
        Me.c6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c6.TabIndex = 16
        Me.c6.TabStop = False
        Me.c6.Tag = "6"
        Me.c6.Visible = False
        '
        'c5
        '
        Me.c5.BackgroundImage = My.Resources.Resources.c5
        Me.c5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c5.Image = My.Resources.Resources.c5
        Me.c5.Location = New System.Drawing.Point(230, 61)
        Me.c5.Name = "c5"
        Me.c5.Size = New System.Drawing.Size(40, 56)
        Me.c5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c5.TabIndex = 15
        Me.c5.TabStop = False
        Me.c5.Tag = "5"
        Me.c5.Visible = False
        '
        'c4
        '
        Me.c4.BackgroundImage = My.Resources.Resources.c4
        Me.c4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c4.Image = My.Resources.Resources.c4
        Me.c4.Location = New System.Drawing.Point(184, 61)
        Me.c4.Name = "c4"
        Me.c4.Size = New System.Drawing.Size(40, 56)
        Me.c4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c4.TabIndex = 14
        Me.c4.TabStop = False
        Me.c4.Tag = "4"
        Me.c4.Visible = False
        '
        'c3
        '
        Me.c3.BackgroundImage = My.Resources.Resources.c3
        Me.c3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c3.Image = My.Resources.Resources.c3
        Me.c3.Location = New System.Drawing.Point(138, 61)
        Me.c3.Name = "c3"
        Me.c3.Size = New System.Drawing.Size(40, 56)
        Me.c3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c3.TabIndex = 13
        Me.c3.TabStop = False
        Me.c3.Tag = "3"
        Me.c3.Visible = False
        '
        'c2
        '
        Me.c2.BackgroundImage = My.Resources.Resources.c2
        Me.c2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c2.Image = My.Resources.Resources.c2
        Me.c2.Location = New System.Drawing.Point(92, 61)
        Me.c2.Name = "c2"
        Me.c2.Size = New System.Drawing.Size(40, 56)
        Me.c2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c2.TabIndex = 12
        Me.c2.TabStop = False
        Me.c2.Tag = "2"
        Me.c2.Visible = False
        '
        'c1
        '
        Me.c1.BackgroundImage = My.Resources.Resources.c1
        Me.c1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c1.Image = My.Resources.Resources.c1
        Me.c1.Location = New System.Drawing.Point(460, 61)
        Me.c1.Name = "c1"
        Me.c1.Size = New System.Drawing.Size(40, 56)
        Me.c1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c1.TabIndex = 11
        Me.c1.TabStop = False
        Me.c1.Tag = "14"
        Me.c1.Visible = False
        '
        'mask1
        '
        Me.mask1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mask1.Image = My.Resources.Resources.deme1
        Me.mask1.Location = New System.Drawing.Point(273, 249)
        Me.mask1.Name = "mask1"
        Me.mask1.Size = New System.Drawing.Size(50, 70)
        Me.mask1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mask1.TabIndex = 20
        Me.mask1.TabStop = False
        Me.mask1.Visible = False
        '
        'mask2
        '
        Me.mask2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mask2.Image = My.Resources.Resources.deme2
        Me.mask2.Location = New System.Drawing.Point(273, 162)
        Me.mask2.Name = "mask2"
        Me.mask2.Size = New System.Drawing.Size(50, 70)
        Me.mask2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.mask2.TabIndex = 21
        Me.mask2.TabStop = False
        Me.mask2.Visible = False
        '
        'sen
        '
        Me.sen.Interval = 200
        '
        'sen2
        '
        Me.sen2.Interval = 600
        '
        'sen3
        '
        Me.sen3.Interval = 500
        '
        'c11
        '
        Me.c11.BackgroundImage = My.Resources.Resources.c11
        Me.c11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c11.Image = My.Resources.Resources.c11
        Me.c11.Location = New System.Drawing.Point(412, 6)
        Me.c11.Name = "c11"
        Me.c11.Size = New System.Drawing.Size(40, 56)
        Me.c11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c11.TabIndex = 22
        Me.c11.TabStop = False
        Me.c11.Tag = "12"
        Me.c11.Visible = False
        '
        'c10
        '
        Me.c10.BackgroundImage = My.Resources.Resources.c10
        Me.c10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.c10.Image = My.Resources.Resources.c10
        Me.c10.Location = New System.Drawing.Point(458, 6)
        Me.c10.Name = "c10"
        Me.c10.Size = New System.Drawing.Size(40, 56)
        Me.c10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.c10.TabIndex = 23
        Me.c10.TabStop = False
        Me.c10.Tag = "13"
        Me.c10.Visible = False
        '
        'ten1
        '
        Me.ten1.BackColor = System.Drawing.Color.Transparent
        Me.ten1.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ten1.ForeColor = System.Drawing.Color.Violet
        Me.ten1.Location = New System.Drawing.Point(178, 290)
        Me.ten1.Name = "ten1"
        Me.ten1.Size = New System.Drawing.Size(39, 29)
        Me.ten1.TabIndex = 24
        Me.ten1.Text = "0"
        Me.ten1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ten2
        '
        Me.ten2.BackColor = System.Drawing.Color.Transparent
        Me.ten2.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ten2.ForeColor = System.Drawing.Color.Violet
        Me.ten2.Location = New System.Drawing.Point(178, 162)
        Me.ten2.Name = "ten2"
        Me.ten2.Size = New System.Drawing.Size(39, 29)
        Me.ten2.TabIndex = 25
        Me.ten2.Text = "0"
        Me.ten2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ten3
        '
        Me.ten3.BackColor = System.Drawing.Color.Transparent
        Me.ten3.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ten3.ForeColor = System.Drawing.Color.Violet
        Me.ten3.Location = New System.Drawing.Point(178, 225)
        Me.ten3.Name = "ten3"
        Me.ten3.Size = New System.Drawing.Size(39, 29)
        Me.ten3.TabIndex = 26
        Me.ten3.Text = "対"
        Me.ten3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'han
        '
        Me.han.Interval = 500
        '
        'tenmetu1
        '
        Me.tenmetu1.Interval = 200
        '
        'tenmetu2
        '
        Me.tenmetu2.Interval = 200
        '
        'tened
        '
        Me.tened.Interval = 1000
        '
        'sen12
        '
        Me.sen12.Interval = 1000
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(358, 283)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 12)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(358, 198)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 12)
        Me.Label2.TabIndex = 28
        Me.Label2.Text = "Label2"
        Me.Label2.Visible = False
        '
        'cu
        '
        Me.cu.AutoSize = True
        Me.cu.Location = New System.Drawing.Point(516, 406)
        Me.cu.Name = "cu"
        Me.cu.Size = New System.Drawing.Size(11, 12)
        Me.cu.TabIndex = 29
        Me.cu.Text = "0"
        Me.cu.Visible = False
        '
        'n1
        '
        Me.n1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.n1.Location = New System.Drawing.Point(459, 418)
        Me.n1.Name = "n1"
        Me.n1.Size = New System.Drawing.Size(40, 56)
        Me.n1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.n1.TabIndex = 30
        Me.n1.TabStop = False
        Me.n1.Tag = "14"
        Me.n1.Visible = False
        '
        'pwin
        '
        Me.pwin.BackColor = System.Drawing.Color.Transparent
        Me.pwin.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pwin.ForeColor = System.Drawing.Color.LawnGreen
        Me.pwin.Location = New System.Drawing.Point(187, 328)
        Me.pwin.Name = "pwin"
        Me.pwin.Size = New System.Drawing.Size(221, 34)
        Me.pwin.TabIndex = 31
        Me.pwin.Text = "私の勝利です"
        Me.pwin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pwin.Visible = False
        '
        'cwin
        '
        Me.cwin.BackColor = System.Drawing.Color.Transparent
        Me.cwin.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cwin.ForeColor = System.Drawing.Color.Fuchsia
        Me.cwin.Location = New System.Drawing.Point(188, 120)
        Me.cwin.Name = "cwin"
        Me.cwin.Size = New System.Drawing.Size(221, 34)
        Me.cwin.TabIndex = 32
        Me.cwin.Text = "ＣＰＵの勝利です"
        Me.cwin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cwin.Visible = False
        '
        'le1
        '
        Me.le1.AutoSize = True
        Me.le1.BackColor = System.Drawing.Color.Transparent
        Me.le1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.le1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.le1.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.le1.Location = New System.Drawing.Point(59, 145)
        Me.le1.Name = "le1"
        Me.le1.Size = New System.Drawing.Size(74, 21)
        Me.le1.TabIndex = 33
        Me.le1.Text = "Level1"
        '
        'le2
        '
        Me.le2.AutoSize = True
        Me.le2.BackColor = System.Drawing.Color.Transparent
        Me.le2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.le2.Enabled = False
        Me.le2.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.le2.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.le2.Location = New System.Drawing.Point(59, 214)
        Me.le2.Name = "le2"
        Me.le2.Size = New System.Drawing.Size(74, 21)
        Me.le2.TabIndex = 34
        Me.le2.Text = "Level2"
        '
        'le3
        '
        Me.le3.AutoSize = True
        Me.le3.BackColor = System.Drawing.Color.Transparent
        Me.le3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.le3.Enabled = False
        Me.le3.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.le3.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.le3.Location = New System.Drawing.Point(59, 283)
        Me.le3.Name = "le3"
        Me.le3.Size = New System.Drawing.Size(74, 21)
        Me.le3.TabIndex = 35
        Me.le3.Text = "Level3"
        '
        'draw
        '
        Me.draw.AutoSize = True
        Me.draw.BackColor = System.Drawing.Color.Transparent
        Me.draw.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.draw.ForeColor = System.Drawing.Color.LavenderBlush
        Me.draw.Location = New System.Drawing.Point(326, 231)
        Me.draw.Name = "draw"
        Me.draw.Size = New System.Drawing.Size(126, 21)
        Me.draw.TabIndex = 36
        Me.draw.Text = "引き分けです"
        Me.draw.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.draw.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Violet
        Me.LinkLabel1.Location = New System.Drawing.Point(481, 147)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(100, 19)
        Me.LinkLabel1.TabIndex = 37
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Homepage"
        Me.LinkLabel1.Visible = False
        '
        're
        '
        Me.re.AutoSize = True
        Me.re.BackColor = System.Drawing.Color.Transparent
        Me.re.Cursor = System.Windows.Forms.Cursors.Hand
        Me.re.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.re.ForeColor = System.Drawing.Color.LavenderBlush
        Me.re.Location = New System.Drawing.Point(481, 189)
        Me.re.Name = "re"
        Me.re.Size = New System.Drawing.Size(62, 19)
        Me.re.TabIndex = 38
        Me.re.Text = "Reset"
        Me.re.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.re.Visible = False
        '
        'yonde
        '
        Me.yonde.AutoSize = True
        Me.yonde.BackColor = System.Drawing.Color.Transparent
        Me.yonde.Cursor = System.Windows.Forms.Cursors.Hand
        Me.yonde.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                        Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.yonde.ForeColor = System.Drawing.Color.LavenderBlush
        Me.yonde.Location = New System.Drawing.Point(12, 9)
        Me.yonde.Name = "yonde"
        Me.yonde.Size = New System.Drawing.Size(68, 16)
        Me.yonde.TabIndex = 39
        Me.yonde.Text = "読んでね"
        Me.yonde.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ariga
        '
        Me.ariga.BackColor = System.Drawing.Color.Transparent
        Me.ariga.Image = My.Resources.Resources.arigato
        Me.ariga.Location = New System.Drawing.Point(144, 205)
        Me.ariga.Name = "ariga"
        Me.ariga.Size = New System.Drawing.Size(305, 63)
        Me.ariga.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ariga.TabIndex = 40
        Me.ariga.TabStop = False
        Me.ariga.Visible = False
        '
        'setu
        '
        Me.setu.BackColor = System.Drawing.Color.Transparent
        Me.setu.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.setu.ForeColor = System.Drawing.Color.SeaShell
        Me.setu.Location = New System.Drawing.Point(25, 40)
        Me.setu.Name = "setu"
        Me.setu.Size = New System.Drawing.Size(542, 394)
        Me.setu.TabIndex = 41
        Me.setu.Text = "トランプを一枚ずつ出し合って、勝負するゲームです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "上がＣＰＵ、下がプレイヤーで、まずプレイヤーが出すカードをクリックします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "するとＣＰＵが選択して出します。絵柄の上位のほうが勝ちになり、得点されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "ただし、「２」は「Ａ］に勝ちます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "全部出し終わると、勝敗が決まり、プレーヤーが勝つと次のレベルに進みます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "「プレイ」ボタンを押してゲームスタートです。"
        Me.setu.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pl
        '
        Me.pl.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pl.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pl.ForeColor = System.Drawing.Color.MediumBlue
        Me.pl.Location = New System.Drawing.Point(369, 360)
        Me.pl.Name = "pl"
        Me.pl.Size = New System.Drawing.Size(67, 33)
        Me.pl.TabIndex = 42
        Me.pl.Text = "プレイ"
        Me.pl.UseVisualStyleBackColor = True
        '
        'kari
        '
        Me.kari.BackgroundImage = My.Resources.Resources.stj108_06
        Me.kari.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.kari.Location = New System.Drawing.Point(551, 290)
        Me.kari.Name = "kari"
        Me.kari.Size = New System.Drawing.Size(30, 35)
        Me.kari.TabIndex = 43
        Me.kari.TabStop = False
        Me.kari.Visible = False
        '
        'cwar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Green
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(593, 474)
        Me.Controls.Add(Me.kari)
        Me.Controls.Add(Me.pl)
        Me.Controls.Add(Me.setu)
        Me.Controls.Add(Me.ariga)
        Me.Controls.Add(Me.yonde)
        Me.Controls.Add(Me.re)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.draw)
        Me.Controls.Add(Me.le3)
        Me.Controls.Add(Me.le2)
        Me.Controls.Add(Me.le1)
        Me.Controls.Add(Me.cwin)
        Me.Controls.Add(Me.pwin)
        Me.Controls.Add(Me.n1)
        Me.Controls.Add(Me.cu)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ten3)
        Me.Controls.Add(Me.ten2)
        Me.Controls.Add(Me.ten1)
        Me.Controls.Add(Me.c10)
        Me.Controls.Add(Me.c11)
        Me.Controls.Add(Me.mask2)
        Me.Controls.Add(Me.mask1)
        Me.Controls.Add(Me.c9)
        Me.Controls.Add(Me.c8)
        Me.Controls.Add(Me.c7)
        Me.Controls.Add(Me.c6)
        Me.Controls.Add(Me.c5)
        Me.Controls.Add(Me.c4)
        Me.Controls.Add(Me.c3)
        Me.Controls.Add(Me.c2)
        Me.Controls.Add(Me.c1)
        Me.Controls.Add(Me.deme2)
        Me.Controls.Add(Me.deme1)
        Me.Controls.Add(Me.t9)
        Me.Controls.Add(Me.t8)
        Me.Controls.Add(Me.t7)
        Me.Controls.Add(Me.t6)
        Me.Controls.Add(Me.t5)
        Me.Controls.Add(Me.t4)
        Me.Controls.Add(Me.t3)
        Me.Controls.Add(Me.t2)
        Me.Controls.Add(Me.t1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "cwar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "cwar"
        CType(Me.t1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.t9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deme1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.deme2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mask1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mask2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.c10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.n1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ariga, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kari, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents t1 As System.Windows.Forms.PictureBox
    Friend WithEvents t2 As System.Windows.Forms.PictureBox
    Friend WithEvents t3 As System.Windows.Forms.PictureBox
    Friend WithEvents t4 As System.Windows.Forms.PictureBox
    Friend WithEvents t5 As System.Windows.Forms.PictureBox
    Friend WithEvents t6 As System.Windows.Forms.PictureBox
    Friend WithEvents t7 As System.Windows.Forms.PictureBox
    Friend WithEvents t8 As System.Windows.Forms.PictureBox
    Friend WithEvents t9 As System.Windows.Forms.PictureBox
    Friend WithEvents deme1 As System.Windows.Forms.PictureBox
    Friend WithEvents deme2 As System.Windows.Forms.PictureBox
    Friend WithEvents c9 As System.Windows.Forms.PictureBox
    Friend WithEvents c8 As System.Windows.Forms.PictureBox
    Friend WithEvents c7 As System.Windows.Forms.PictureBox
    Friend WithEvents c6 As System.Windows.Forms.PictureBox
    Friend WithEvents c5 As System.Windows.Forms.PictureBox
    Friend WithEvents c4 As System.Windows.Forms.PictureBox
    Friend WithEvents c3 As System.Windows.Forms.PictureBox
    Friend WithEvents c2 As System.Windows.Forms.PictureBox
    Friend WithEvents c1 As System.Windows.Forms.PictureBox
    Friend WithEvents mask1 As System.Windows.Forms.PictureBox
    Friend WithEvents mask2 As System.Windows.Forms.PictureBox
    Friend WithEvents sen As System.Windows.Forms.Timer
    Friend WithEvents sen2 As System.Windows.Forms.Timer
    Friend WithEvents sen3 As System.Windows.Forms.Timer
    Friend WithEvents c11 As System.Windows.Forms.PictureBox
    Friend WithEvents c10 As System.Windows.Forms.PictureBox
    Friend WithEvents ten1 As System.Windows.Forms.Label
    Friend WithEvents ten2 As System.Windows.Forms.Label
    Friend WithEvents ten3 As System.Windows.Forms.Label
    Friend WithEvents han As System.Windows.Forms.Timer
    Friend WithEvents tenmetu1 As System.Windows.Forms.Timer
    Friend WithEvents tenmetu2 As System.Windows.Forms.Timer
    Friend WithEvents tened As System.Windows.Forms.Timer
    Friend WithEvents sen12 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cu As System.Windows.Forms.Label
    Friend WithEvents n1 As System.Windows.Forms.PictureBox
    Friend WithEvents pwin As System.Windows.Forms.Label
    Friend WithEvents cwin As System.Windows.Forms.Label
    Friend WithEvents le1 As System.Windows.Forms.Label
    Friend WithEvents le2 As System.Windows.Forms.Label
    Friend WithEvents le3 As System.Windows.Forms.Label
    Friend WithEvents draw As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents re As System.Windows.Forms.Label
    Friend WithEvents yonde As System.Windows.Forms.Label
    Friend WithEvents ariga As System.Windows.Forms.PictureBox
    Friend WithEvents setu As System.Windows.Forms.Label
    Friend WithEvents pl As System.Windows.Forms.Button
    Friend WithEvents kari As System.Windows.Forms.PictureBox

End Class
