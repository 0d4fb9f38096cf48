<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.pnlLeftSide = New System.Windows.Forms.Panel()
        Me.btnInfo = New System.Windows.Forms.Button()
        Me.btnLink = New System.Windows.Forms.Button()
        Me.minimize = New System.Windows.Forms.PictureBox()
        Me.maxmize = New System.Windows.Forms.PictureBox()
        Me.picClose = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnAboutUs = New System.Windows.Forms.Button()
        Me.btnMyCart = New System.Windows.Forms.Button()
        Me.btnDesserts = New System.Windows.Forms.Button()
        Me.btnDrinks = New System.Windows.Forms.Button()
        Me.btnFoods = New System.Windows.Forms.Button()
        Me.pnlHeight = New System.Windows.Forms.Panel()
        Me.pnlTopSide = New System.Windows.Forms.Panel()
        Me.pnlFoods = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.labCoco = New System.Windows.Forms.Label()
        Me.btnCoco = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.labFriedchicken = New System.Windows.Forms.Label()
        Me.btnFriedchicken = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.labSetmeal = New System.Windows.Forms.Label()
        Me.btnSetmeal = New System.Windows.Forms.Button()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.labFrenchfries = New System.Windows.Forms.Label()
        Me.btnFrenchfries = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.labHotdog = New System.Windows.Forms.Label()
        Me.btnHotdog = New System.Windows.Forms.Button()
        Me.pnlFood = New System.Windows.Forms.Panel()
        Me.labHamburger = New System.Windows.Forms.Label()
        Me.btnHamburger = New System.Windows.Forms.Button()
        Me.pnlDrinks = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.labMilk = New System.Windows.Forms.Label()
        Me.btnMilk = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.labMatcha = New System.Windows.Forms.Label()
        Me.btnMatcha = New System.Windows.Forms.Button()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.labCoffee = New System.Windows.Forms.Label()
        Me.btnCoffee = New System.Windows.Forms.Button()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.labLemonade = New System.Windows.Forms.Label()
        Me.btnLemonade = New System.Windows.Forms.Button()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.labMilkytea = New System.Windows.Forms.Label()
        Me.btnMilkytea = New System.Windows.Forms.Button()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.labOrangejuice = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnOrangejuice = New System.Windows.Forms.Button()
        Me.pnlDeserts = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.labDonut = New System.Windows.Forms.Label()
        Me.btnDonut = New System.Windows.Forms.Button()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.labStbblockcake = New System.Windows.Forms.Label()
        Me.btnStbblockcake = New System.Windows.Forms.Button()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.labOrangecake = New System.Windows.Forms.Label()
        Me.btnOrangecake = New System.Windows.Forms.Button()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.labStbslicecake = New System.Windows.Forms.Label()
        Me.btnStbslicecake = New System.Windows.Forms.Button()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.labLayeredcake = New System.Windows.Forms.Label()
        Me.btnLayeredcake = New System.Windows.Forms.Button()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.labPinkcake = New System.Windows.Forms.Label()
        Me.btnPinkcake = New System.Windows.Forms.Button()
        Me.pnlMyCart = New System.Windows.Forms.Panel()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.cartNames = New System.Windows.Forms.TextBox()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pnlAboutUs = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pnlPort = New System.Windows.Forms.Panel()
        Me.txtReceive = New System.Windows.Forms.TextBox()
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.lbSend = New System.Windows.Forms.TextBox()
        Me.labLinkstate = New System.Windows.Forms.Label()
        Me.labReceive = New System.Windows.Forms.Label()
        Me.labSend = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.link_message = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnConnect = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.pnlInfo = New System.Windows.Forms.Panel()
        Me.pnumBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.nameBox = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.locaBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.pnlLeftSide.SuspendLayout()
        CType(Me.minimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maxmize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlFoods.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlFood.SuspendLayout()
        Me.pnlDrinks.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.pnlDeserts.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.pnlMyCart.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAboutUs.SuspendLayout()
        Me.pnlPort.SuspendLayout()
        Me.pnlInfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlLeftSide
        '
        Me.pnlLeftSide.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.pnlLeftSide.Controls.Add(Me.btnInfo)
        Me.pnlLeftSide.Controls.Add(Me.btnLink)
        Me.pnlLeftSide.Controls.Add(Me.minimize)
        Me.pnlLeftSide.Controls.Add(Me.maxmize)
        Me.pnlLeftSide.Controls.Add(Me.picClose)
        Me.pnlLeftSide.Controls.Add(Me.Label19)
        Me.pnlLeftSide.Controls.Add(Me.btnAboutUs)
        Me.pnlLeftSide.Controls.Add(Me.btnMyCart)
        Me.pnlLeftSide.Controls.Add(Me.btnDesserts)
        Me.pnlLeftSide.Controls.Add(Me.btnDrinks)
        Me.pnlLeftSide.Controls.Add(Me.btnFoods)
        Me.pnlLeftSide.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnlLeftSide.Location = New System.Drawing.Point(0, 0)
        Me.pnlLeftSide.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlLeftSide.Name = "pnlLeftSide"
        Me.pnlLeftSide.Size = New System.Drawing.Size(300, 747)
        Me.pnlLeftSide.TabIndex = 0
        '
        'btnInfo
        '
        Me.btnInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.btnInfo.BackgroundImage = My.Resources.Resources.me1
        Me.btnInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnInfo.FlatAppearance.BorderSize = 0
        Me.btnInfo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInfo.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btnInfo.ForeColor = System.Drawing.SystemColors.Control
        Me.btnInfo.Location = New System.Drawing.Point(0, 232)
        Me.btnInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(300, 56)
        Me.btnInfo.TabIndex = 17
        Me.btnInfo.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnInfo.UseVisualStyleBackColor = False
        '
        'btnLink
        '
        Me.btnLink.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.btnLink.BackgroundImage = My.Resources.Resources.DM_20230416182316_001_1_2
        Me.btnLink.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLink.FlatAppearance.BorderSize = 0
        Me.btnLink.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLink.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btnLink.ForeColor = System.Drawing.SystemColors.Control
        Me.btnLink.Location = New System.Drawing.Point(0, 156)
        Me.btnLink.Margin = New System.Windows.Forms.Padding(4)
        Me.btnLink.Name = "btnLink"
        Me.btnLink.Size = New System.Drawing.Size(300, 56)
        Me.btnLink.TabIndex = 16
        Me.btnLink.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLink.UseVisualStyleBackColor = False
        '
        'minimize
        '
        Me.minimize.BackColor = System.Drawing.Color.Transparent
        Me.minimize.BackgroundImage = My.Resources.Resources.最小化
        Me.minimize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.minimize.Location = New System.Drawing.Point(68, 0)
        Me.minimize.Margin = New System.Windows.Forms.Padding(4)
        Me.minimize.Name = "minimize"
        Me.minimize.Size = New System.Drawing.Size(42, 42)
        Me.minimize.TabIndex = 15
        Me.minimize.TabStop = False
        '
        'maxmize
        '
        Me.maxmize.BackColor = System.Drawing.Color.Transparent
        Me.maxmize.BackgroundImage = My.Resources.Resources.最大化
        Me.maxmize.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.maxmize.Location = New System.Drawing.Point(122, -2)
        Me.maxmize.Margin = New System.Windows.Forms.Padding(4)
        Me.maxmize.Name = "maxmize"
        Me.maxmize.Size = New System.Drawing.Size(40, 46)
        Me.maxmize.TabIndex = 14
        Me.maxmize.TabStop = False
        '
        'picClose
        '
        Me.picClose.BackColor = System.Drawing.Color.Transparent
        Me.picClose.BackgroundImage = My.Resources.Resources.关闭1
        Me.picClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picClose.Location = New System.Drawing.Point(18, 0)
        Me.picClose.Margin = New System.Windows.Forms.Padding(4)
        Me.picClose.Name = "picClose"
        Me.picClose.Size = New System.Drawing.Size(38, 42)
        Me.picClose.TabIndex = 13
        Me.picClose.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("微软雅黑", 18.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.Control
        Me.Label19.Location = New System.Drawing.Point(51, 76)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(187, 47)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "FoodAPP"
        '
        'btnAboutUs
        '
        Me.btnAboutUs.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.btnAboutUs.BackgroundImage = My.Resources.Resources.icon_us
        Me.btnAboutUs.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnAboutUs.FlatAppearance.BorderSize = 0
        Me.btnAboutUs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAboutUs.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btnAboutUs.ForeColor = System.Drawing.SystemColors.Control
        Me.btnAboutUs.Location = New System.Drawing.Point(0, 612)
        Me.btnAboutUs.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAboutUs.Name = "btnAboutUs"
        Me.btnAboutUs.Size = New System.Drawing.Size(300, 56)
        Me.btnAboutUs.TabIndex = 9
        Me.btnAboutUs.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnAboutUs.UseVisualStyleBackColor = False
        '
        'btnMyCart
        '
        Me.btnMyCart.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.btnMyCart.BackgroundImage = My.Resources.Resources.DM_20230415112133_001
        Me.btnMyCart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMyCart.FlatAppearance.BorderSize = 0
        Me.btnMyCart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMyCart.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btnMyCart.ForeColor = System.Drawing.SystemColors.Control
        Me.btnMyCart.Location = New System.Drawing.Point(0, 536)
        Me.btnMyCart.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMyCart.Name = "btnMyCart"
        Me.btnMyCart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnMyCart.Size = New System.Drawing.Size(300, 56)
        Me.btnMyCart.TabIndex = 7
        Me.btnMyCart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMyCart.UseVisualStyleBackColor = False
        '
        'btnDesserts
        '
        Me.btnDesserts.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.btnDesserts.BackgroundImage = My.Resources.Resources.icon_desert
        Me.btnDesserts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDesserts.FlatAppearance.BorderSize = 0
        Me.btnDesserts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDesserts.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btnDesserts.ForeColor = System.Drawing.SystemColors.Control
        Me.btnDesserts.Location = New System.Drawing.Point(0, 460)
        Me.btnDesserts.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDesserts.Name = "btnDesserts"
        Me.btnDesserts.Size = New System.Drawing.Size(300, 56)
        Me.btnDesserts.TabIndex = 5
        Me.btnDesserts.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDesserts.UseVisualStyleBackColor = False
        '
        'btnDrinks
        '
        Me.btnDrinks.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.btnDrinks.BackgroundImage = My.Resources.Resources.icon_drink
        Me.btnDrinks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDrinks.FlatAppearance.BorderSize = 0
        Me.btnDrinks.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDrinks.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btnDrinks.ForeColor = System.Drawing.SystemColors.Control
        Me.btnDrinks.Location = New System.Drawing.Point(0, 384)
        Me.btnDrinks.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDrinks.Name = "btnDrinks"
        Me.btnDrinks.Size = New System.Drawing.Size(300, 56)
        Me.btnDrinks.TabIndex = 3
        Me.btnDrinks.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDrinks.UseVisualStyleBackColor = False
        '
        'btnFoods
        '
        Me.btnFoods.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(23, Byte), Integer))
        Me.btnFoods.BackgroundImage = My.Resources.Resources.icon_food
        Me.btnFoods.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFoods.FlatAppearance.BorderSize = 0
        Me.btnFoods.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFoods.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.btnFoods.ForeColor = System.Drawing.SystemColors.Control
        Me.btnFoods.Location = New System.Drawing.Point(0, 308)
        Me.btnFoods.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFoods.Name = "btnFoods"
        Me.btnFoods.Size = New System.Drawing.Size(300, 56)
        Me.btnFoods.TabIndex = 0
        Me.btnFoods.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnFoods.UseVisualStyleBackColor = False
        '
        'pnlHeight
        '
        Me.pnlHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.pnlHeight.Location = New System.Drawing.Point(0, 156)
        Me.pnlHeight.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlHeight.Name = "pnlHeight"
        Me.pnlHeight.Size = New System.Drawing.Size(15, 56)
        Me.pnlHeight.TabIndex = 2
        '
        'pnlTopSide
        '
        Me.pnlTopSide.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(7, Byte), Integer))
        Me.pnlTopSide.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopSide.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlTopSide.Name = "pnlTopSide"
        Me.pnlTopSide.Size = New System.Drawing.Size(1324, 52)
        Me.pnlTopSide.TabIndex = 2
        '
        'pnlFoods
        '
        Me.pnlFoods.Controls.Add(Me.Panel4)
        Me.pnlFoods.Controls.Add(Me.Panel3)
        Me.pnlFoods.Controls.Add(Me.Panel5)
        Me.pnlFoods.Controls.Add(Me.Panel6)
        Me.pnlFoods.Controls.Add(Me.Panel1)
        Me.pnlFoods.Controls.Add(Me.pnlFood)
        Me.pnlFoods.Location = New System.Drawing.Point(300, 51)
        Me.pnlFoods.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlFoods.Name = "pnlFoods"
        Me.pnlFoods.Size = New System.Drawing.Size(1024, 700)
        Me.pnlFoods.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel4.Controls.Add(Me.labCoco)
        Me.Panel4.Controls.Add(Me.btnCoco)
        Me.Panel4.Location = New System.Drawing.Point(681, 375)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(274, 254)
        Me.Panel4.TabIndex = 5
        '
        'labCoco
        '
        Me.labCoco.AutoSize = True
        Me.labCoco.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labCoco.Location = New System.Drawing.Point(98, 27)
        Me.labCoco.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labCoco.Name = "labCoco"
        Me.labCoco.Size = New System.Drawing.Size(70, 31)
        Me.labCoco.TabIndex = 1
        Me.labCoco.Text = "coco"
        '
        'btnCoco
        '
        Me.btnCoco.BackColor = System.Drawing.Color.Silver
        Me.btnCoco.BackgroundImage = My.Resources.Resources.coco
        Me.btnCoco.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCoco.FlatAppearance.BorderSize = 0
        Me.btnCoco.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCoco.Location = New System.Drawing.Point(21, 60)
        Me.btnCoco.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCoco.Name = "btnCoco"
        Me.btnCoco.Size = New System.Drawing.Size(231, 183)
        Me.btnCoco.TabIndex = 0
        Me.btnCoco.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel3.Controls.Add(Me.labFriedchicken)
        Me.Panel3.Controls.Add(Me.btnFriedchicken)
        Me.Panel3.Location = New System.Drawing.Point(681, 81)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(274, 254)
        Me.Panel3.TabIndex = 2
        '
        'labFriedchicken
        '
        Me.labFriedchicken.AutoSize = True
        Me.labFriedchicken.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labFriedchicken.Location = New System.Drawing.Point(54, 20)
        Me.labFriedchicken.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labFriedchicken.Name = "labFriedchicken"
        Me.labFriedchicken.Size = New System.Drawing.Size(172, 31)
        Me.labFriedchicken.TabIndex = 1
        Me.labFriedchicken.Text = "Fried chicken"
        '
        'btnFriedchicken
        '
        Me.btnFriedchicken.BackColor = System.Drawing.Color.Silver
        Me.btnFriedchicken.BackgroundImage = My.Resources.Resources.fried_chicken
        Me.btnFriedchicken.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFriedchicken.FlatAppearance.BorderSize = 0
        Me.btnFriedchicken.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFriedchicken.Location = New System.Drawing.Point(21, 60)
        Me.btnFriedchicken.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFriedchicken.Name = "btnFriedchicken"
        Me.btnFriedchicken.Size = New System.Drawing.Size(231, 183)
        Me.btnFriedchicken.TabIndex = 0
        Me.btnFriedchicken.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel5.Controls.Add(Me.labSetmeal)
        Me.Panel5.Controls.Add(Me.btnSetmeal)
        Me.Panel5.Location = New System.Drawing.Point(366, 375)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(274, 254)
        Me.Panel5.TabIndex = 4
        '
        'labSetmeal
        '
        Me.labSetmeal.AutoSize = True
        Me.labSetmeal.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labSetmeal.Location = New System.Drawing.Point(84, 20)
        Me.labSetmeal.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labSetmeal.Name = "labSetmeal"
        Me.labSetmeal.Size = New System.Drawing.Size(116, 31)
        Me.labSetmeal.TabIndex = 1
        Me.labSetmeal.Text = "set meal"
        '
        'btnSetmeal
        '
        Me.btnSetmeal.BackColor = System.Drawing.Color.Silver
        Me.btnSetmeal.BackgroundImage = My.Resources.Resources.food_site
        Me.btnSetmeal.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnSetmeal.FlatAppearance.BorderSize = 0
        Me.btnSetmeal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSetmeal.Location = New System.Drawing.Point(21, 60)
        Me.btnSetmeal.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSetmeal.Name = "btnSetmeal"
        Me.btnSetmeal.Size = New System.Drawing.Size(231, 183)
        Me.btnSetmeal.TabIndex = 0
        Me.btnSetmeal.UseVisualStyleBackColor = False
        '
        'Panel6
        '
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel6.Controls.Add(Me.labFrenchfries)
        Me.Panel6.Controls.Add(Me.btnFrenchfries)
        Me.Panel6.Location = New System.Drawing.Point(51, 375)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(274, 254)
        Me.Panel6.TabIndex = 3
        '
        'labFrenchfries
        '
        Me.labFrenchfries.AutoSize = True
        Me.labFrenchfries.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labFrenchfries.Location = New System.Drawing.Point(62, 22)
        Me.labFrenchfries.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labFrenchfries.Name = "labFrenchfries"
        Me.labFrenchfries.Size = New System.Drawing.Size(152, 31)
        Me.labFrenchfries.TabIndex = 1
        Me.labFrenchfries.Text = "french fries"
        '
        'btnFrenchfries
        '
        Me.btnFrenchfries.BackColor = System.Drawing.Color.Silver
        Me.btnFrenchfries.BackgroundImage = My.Resources.Resources.potatochips
        Me.btnFrenchfries.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnFrenchfries.FlatAppearance.BorderSize = 0
        Me.btnFrenchfries.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFrenchfries.Location = New System.Drawing.Point(21, 60)
        Me.btnFrenchfries.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFrenchfries.Name = "btnFrenchfries"
        Me.btnFrenchfries.Size = New System.Drawing.Size(231, 183)
        Me.btnFrenchfries.TabIndex = 0
        Me.btnFrenchfries.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.Controls.Add(Me.labHotdog)
        Me.Panel1.Controls.Add(Me.btnHotdog)
        Me.Panel1.Location = New System.Drawing.Point(366, 81)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(274, 254)
        Me.Panel1.TabIndex = 2
        '
        'labHotdog
        '
        Me.labHotdog.AutoSize = True
        Me.labHotdog.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labHotdog.Location = New System.Drawing.Point(84, 20)
        Me.labHotdog.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labHotdog.Name = "labHotdog"
        Me.labHotdog.Size = New System.Drawing.Size(111, 31)
        Me.labHotdog.TabIndex = 1
        Me.labHotdog.Text = "hot dog"
        '
        'btnHotdog
        '
        Me.btnHotdog.BackColor = System.Drawing.Color.Silver
        Me.btnHotdog.BackgroundImage = My.Resources.Resources.hot_dog
        Me.btnHotdog.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHotdog.FlatAppearance.BorderSize = 0
        Me.btnHotdog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHotdog.Location = New System.Drawing.Point(21, 60)
        Me.btnHotdog.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHotdog.Name = "btnHotdog"
        Me.btnHotdog.Size = New System.Drawing.Size(231, 183)
        Me.btnHotdog.TabIndex = 0
        Me.btnHotdog.UseVisualStyleBackColor = False
        '
        'pnlFood
        '
        Me.pnlFood.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pnlFood.Controls.Add(Me.labHamburger)
        Me.pnlFood.Controls.Add(Me.btnHamburger)
        Me.pnlFood.Location = New System.Drawing.Point(51, 81)
        Me.pnlFood.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlFood.Name = "pnlFood"
        Me.pnlFood.Size = New System.Drawing.Size(274, 254)
        Me.pnlFood.TabIndex = 0
        '
        'labHamburger
        '
        Me.labHamburger.AutoSize = True
        Me.labHamburger.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labHamburger.Location = New System.Drawing.Point(63, 22)
        Me.labHamburger.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labHamburger.Name = "labHamburger"
        Me.labHamburger.Size = New System.Drawing.Size(150, 31)
        Me.labHamburger.TabIndex = 1
        Me.labHamburger.Text = "hamburger"
        '
        'btnHamburger
        '
        Me.btnHamburger.BackColor = System.Drawing.Color.Silver
        Me.btnHamburger.BackgroundImage = My.Resources.Resources.hurmbuiger
        Me.btnHamburger.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnHamburger.FlatAppearance.BorderSize = 0
        Me.btnHamburger.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHamburger.Location = New System.Drawing.Point(21, 60)
        Me.btnHamburger.Margin = New System.Windows.Forms.Padding(4)
        Me.btnHamburger.Name = "btnHamburger"
        Me.btnHamburger.Size = New System.Drawing.Size(231, 183)
        Me.btnHamburger.TabIndex = 0
        Me.btnHamburger.UseVisualStyleBackColor = False
        '
        'pnlDrinks
        '
        Me.pnlDrinks.Controls.Add(Me.Panel8)
        Me.pnlDrinks.Controls.Add(Me.Panel9)
        Me.pnlDrinks.Controls.Add(Me.Panel10)
        Me.pnlDrinks.Controls.Add(Me.Panel11)
        Me.pnlDrinks.Controls.Add(Me.Panel12)
        Me.pnlDrinks.Controls.Add(Me.Panel13)
        Me.pnlDrinks.Location = New System.Drawing.Point(300, 51)
        Me.pnlDrinks.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlDrinks.Name = "pnlDrinks"
        Me.pnlDrinks.Size = New System.Drawing.Size(1024, 700)
        Me.pnlDrinks.TabIndex = 6
        '
        'Panel8
        '
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel8.Controls.Add(Me.labMilk)
        Me.Panel8.Controls.Add(Me.btnMilk)
        Me.Panel8.Location = New System.Drawing.Point(681, 375)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(274, 254)
        Me.Panel8.TabIndex = 5
        '
        'labMilk
        '
        Me.labMilk.AutoSize = True
        Me.labMilk.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labMilk.Location = New System.Drawing.Point(100, 22)
        Me.labMilk.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labMilk.Name = "labMilk"
        Me.labMilk.Size = New System.Drawing.Size(66, 31)
        Me.labMilk.TabIndex = 1
        Me.labMilk.Text = "milk"
        '
        'btnMilk
        '
        Me.btnMilk.BackColor = System.Drawing.Color.Silver
        Me.btnMilk.BackgroundImage = My.Resources.Resources.milk
        Me.btnMilk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMilk.FlatAppearance.BorderSize = 0
        Me.btnMilk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMilk.Location = New System.Drawing.Point(21, 60)
        Me.btnMilk.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMilk.Name = "btnMilk"
        Me.btnMilk.Size = New System.Drawing.Size(231, 183)
        Me.btnMilk.TabIndex = 0
        Me.btnMilk.UseVisualStyleBackColor = False
        '
        'Panel9
        '
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel9.Controls.Add(Me.labMatcha)
        Me.Panel9.Controls.Add(Me.btnMatcha)
        Me.Panel9.Location = New System.Drawing.Point(681, 81)
        Me.Panel9.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(274, 254)
        Me.Panel9.TabIndex = 2
        '
        'labMatcha
        '
        Me.labMatcha.AutoSize = True
        Me.labMatcha.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labMatcha.Location = New System.Drawing.Point(86, 22)
        Me.labMatcha.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labMatcha.Name = "labMatcha"
        Me.labMatcha.Size = New System.Drawing.Size(104, 31)
        Me.labMatcha.TabIndex = 1
        Me.labMatcha.Text = "matcha"
        '
        'btnMatcha
        '
        Me.btnMatcha.BackColor = System.Drawing.Color.Silver
        Me.btnMatcha.BackgroundImage = My.Resources.Resources.mocha
        Me.btnMatcha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMatcha.FlatAppearance.BorderSize = 0
        Me.btnMatcha.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMatcha.Location = New System.Drawing.Point(21, 60)
        Me.btnMatcha.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMatcha.Name = "btnMatcha"
        Me.btnMatcha.Size = New System.Drawing.Size(231, 183)
        Me.btnMatcha.TabIndex = 0
        Me.btnMatcha.UseVisualStyleBackColor = False
        '
        'Panel10
        '
        Me.Panel10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel10.Controls.Add(Me.labCoffee)
        Me.Panel10.Controls.Add(Me.btnCoffee)
        Me.Panel10.Location = New System.Drawing.Point(366, 375)
        Me.Panel10.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(274, 254)
        Me.Panel10.TabIndex = 4
        '
        'labCoffee
        '
        Me.labCoffee.AutoSize = True
        Me.labCoffee.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labCoffee.Location = New System.Drawing.Point(100, 22)
        Me.labCoffee.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labCoffee.Name = "labCoffee"
        Me.labCoffee.Size = New System.Drawing.Size(90, 31)
        Me.labCoffee.TabIndex = 1
        Me.labCoffee.Text = "coffee"
        '
        'btnCoffee
        '
        Me.btnCoffee.BackColor = System.Drawing.Color.Silver
        Me.btnCoffee.BackgroundImage = My.Resources.Resources.coffee
        Me.btnCoffee.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnCoffee.FlatAppearance.BorderSize = 0
        Me.btnCoffee.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCoffee.Location = New System.Drawing.Point(21, 60)
        Me.btnCoffee.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCoffee.Name = "btnCoffee"
        Me.btnCoffee.Size = New System.Drawing.Size(231, 183)
        Me.btnCoffee.TabIndex = 0
        Me.btnCoffee.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel11.Controls.Add(Me.labLemonade)
        Me.Panel11.Controls.Add(Me.btnLemonade)
        Me.Panel11.Location = New System.Drawing.Point(51, 375)
        Me.Panel11.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(274, 254)
        Me.Panel11.TabIndex = 3
        '
        'labLemonade
        '
        Me.labLemonade.AutoSize = True
        Me.labLemonade.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labLemonade.Location = New System.Drawing.Point(60, 26)
        Me.labLemonade.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labLemonade.Name = "labLemonade"
        Me.labLemonade.Size = New System.Drawing.Size(135, 31)
        Me.labLemonade.TabIndex = 1
        Me.labLemonade.Text = "lemonade"
        '
        'btnLemonade
        '
        Me.btnLemonade.BackColor = System.Drawing.Color.Silver
        Me.btnLemonade.BackgroundImage = My.Resources.Resources.ningmeng
        Me.btnLemonade.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLemonade.FlatAppearance.BorderSize = 0
        Me.btnLemonade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLemonade.Location = New System.Drawing.Point(21, 60)
        Me.btnLemonade.Margin = New System.Windows.Forms.Padding(4)
        Me.btnLemonade.Name = "btnLemonade"
        Me.btnLemonade.Size = New System.Drawing.Size(231, 183)
        Me.btnLemonade.TabIndex = 0
        Me.btnLemonade.UseVisualStyleBackColor = False
        '
        'Panel12
        '
        Me.Panel12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel12.Controls.Add(Me.labMilkytea)
        Me.Panel12.Controls.Add(Me.btnMilkytea)
        Me.Panel12.Location = New System.Drawing.Point(366, 81)
        Me.Panel12.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(274, 254)
        Me.Panel12.TabIndex = 2
        '
        'labMilkytea
        '
        Me.labMilkytea.AutoSize = True
        Me.labMilkytea.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labMilkytea.Location = New System.Drawing.Point(74, 22)
        Me.labMilkytea.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labMilkytea.Name = "labMilkytea"
        Me.labMilkytea.Size = New System.Drawing.Size(125, 31)
        Me.labMilkytea.TabIndex = 1
        Me.labMilkytea.Text = "milky tea"
        '
        'btnMilkytea
        '
        Me.btnMilkytea.BackColor = System.Drawing.Color.Silver
        Me.btnMilkytea.BackgroundImage = My.Resources.Resources.milk_tea
        Me.btnMilkytea.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnMilkytea.FlatAppearance.BorderSize = 0
        Me.btnMilkytea.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMilkytea.Location = New System.Drawing.Point(21, 60)
        Me.btnMilkytea.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMilkytea.Name = "btnMilkytea"
        Me.btnMilkytea.Size = New System.Drawing.Size(231, 183)
        Me.btnMilkytea.TabIndex = 0
        Me.btnMilkytea.UseVisualStyleBackColor = False
        '
        'Panel13
        '
        Me.Panel13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel13.Controls.Add(Me.labOrangejuice)
        Me.Panel13.Controls.Add(Me.Label12)
        Me.Panel13.Controls.Add(Me.btnOrangejuice)
        Me.Panel13.Location = New System.Drawing.Point(51, 81)
        Me.Panel13.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(274, 254)
        Me.Panel13.TabIndex = 0
        '
        'labOrangejuice
        '
        Me.labOrangejuice.AutoSize = True
        Me.labOrangejuice.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labOrangejuice.Location = New System.Drawing.Point(60, 22)
        Me.labOrangejuice.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labOrangejuice.Name = "labOrangejuice"
        Me.labOrangejuice.Size = New System.Drawing.Size(163, 31)
        Me.labOrangejuice.TabIndex = 2
        Me.labOrangejuice.Text = "orange juice"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(100, 22)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(0, 31)
        Me.Label12.TabIndex = 1
        '
        'btnOrangejuice
        '
        Me.btnOrangejuice.BackColor = System.Drawing.Color.Silver
        Me.btnOrangejuice.BackgroundImage = My.Resources.Resources.orange_juice
        Me.btnOrangejuice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnOrangejuice.FlatAppearance.BorderSize = 0
        Me.btnOrangejuice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrangejuice.Location = New System.Drawing.Point(21, 60)
        Me.btnOrangejuice.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOrangejuice.Name = "btnOrangejuice"
        Me.btnOrangejuice.Size = New System.Drawing.Size(231, 183)
        Me.btnOrangejuice.TabIndex = 0
        Me.btnOrangejuice.UseVisualStyleBackColor = False
        '
        'pnlDeserts
        '
        Me.pnlDeserts.Controls.Add(Me.Panel14)
        Me.pnlDeserts.Controls.Add(Me.Panel15)
        Me.pnlDeserts.Controls.Add(Me.Panel16)
        Me.pnlDeserts.Controls.Add(Me.Panel17)
        Me.pnlDeserts.Controls.Add(Me.Panel18)
        Me.pnlDeserts.Controls.Add(Me.Panel19)
        Me.pnlDeserts.Location = New System.Drawing.Point(300, 51)
        Me.pnlDeserts.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlDeserts.Name = "pnlDeserts"
        Me.pnlDeserts.Size = New System.Drawing.Size(1024, 700)
        Me.pnlDeserts.TabIndex = 7
        '
        'Panel14
        '
        Me.Panel14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel14.Controls.Add(Me.labDonut)
        Me.Panel14.Controls.Add(Me.btnDonut)
        Me.Panel14.Location = New System.Drawing.Point(681, 375)
        Me.Panel14.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(274, 254)
        Me.Panel14.TabIndex = 5
        '
        'labDonut
        '
        Me.labDonut.AutoSize = True
        Me.labDonut.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labDonut.Location = New System.Drawing.Point(100, 22)
        Me.labDonut.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labDonut.Name = "labDonut"
        Me.labDonut.Size = New System.Drawing.Size(91, 31)
        Me.labDonut.TabIndex = 1
        Me.labDonut.Text = "Donut"
        '
        'btnDonut
        '
        Me.btnDonut.BackColor = System.Drawing.Color.Silver
        Me.btnDonut.BackgroundImage = My.Resources.Resources.DM_20230415133226_0011
        Me.btnDonut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDonut.FlatAppearance.BorderSize = 0
        Me.btnDonut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDonut.Location = New System.Drawing.Point(21, 60)
        Me.btnDonut.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDonut.Name = "btnDonut"
        Me.btnDonut.Size = New System.Drawing.Size(231, 183)
        Me.btnDonut.TabIndex = 0
        Me.btnDonut.UseVisualStyleBackColor = False
        '
        'Panel15
        '
        Me.Panel15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel15.Controls.Add(Me.labStbblockcake)
        Me.Panel15.Controls.Add(Me.btnStbblockcake)
        Me.Panel15.Location = New System.Drawing.Point(681, 81)
        Me.Panel15.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(274, 254)
        Me.Panel15.TabIndex = 2
        '
        'labStbblockcake
        '
        Me.labStbblockcake.AutoSize = True
        Me.labStbblockcake.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labStbblockcake.Location = New System.Drawing.Point(26, 22)
        Me.labStbblockcake.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labStbblockcake.Name = "labStbblockcake"
        Me.labStbblockcake.Size = New System.Drawing.Size(191, 31)
        Me.labStbblockcake.TabIndex = 1
        Me.labStbblockcake.Text = "Stb block Cake"
        '
        'btnStbblockcake
        '
        Me.btnStbblockcake.BackColor = System.Drawing.Color.Silver
        Me.btnStbblockcake.BackgroundImage = My.Resources.Resources.DM_20230415133243_0011
        Me.btnStbblockcake.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnStbblockcake.FlatAppearance.BorderSize = 0
        Me.btnStbblockcake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStbblockcake.Location = New System.Drawing.Point(21, 60)
        Me.btnStbblockcake.Margin = New System.Windows.Forms.Padding(4)
        Me.btnStbblockcake.Name = "btnStbblockcake"
        Me.btnStbblockcake.Size = New System.Drawing.Size(231, 183)
        Me.btnStbblockcake.TabIndex = 0
        Me.btnStbblockcake.UseVisualStyleBackColor = False
        '
        'Panel16
        '
        Me.Panel16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel16.Controls.Add(Me.labOrangecake)
        Me.Panel16.Controls.Add(Me.btnOrangecake)
        Me.Panel16.Location = New System.Drawing.Point(366, 375)
        Me.Panel16.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(274, 254)
        Me.Panel16.TabIndex = 4
        '
        'labOrangecake
        '
        Me.labOrangecake.AutoSize = True
        Me.labOrangecake.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labOrangecake.Location = New System.Drawing.Point(64, 22)
        Me.labOrangecake.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labOrangecake.Name = "labOrangecake"
        Me.labOrangecake.Size = New System.Drawing.Size(165, 31)
        Me.labOrangecake.TabIndex = 1
        Me.labOrangecake.Text = "Orange cake"
        '
        'btnOrangecake
        '
        Me.btnOrangecake.BackColor = System.Drawing.Color.Silver
        Me.btnOrangecake.BackgroundImage = My.Resources.Resources.DM_20230415133237_0011
        Me.btnOrangecake.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnOrangecake.FlatAppearance.BorderSize = 0
        Me.btnOrangecake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOrangecake.Location = New System.Drawing.Point(21, 60)
        Me.btnOrangecake.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOrangecake.Name = "btnOrangecake"
        Me.btnOrangecake.Size = New System.Drawing.Size(231, 183)
        Me.btnOrangecake.TabIndex = 0
        Me.btnOrangecake.UseVisualStyleBackColor = False
        '
        'Panel17
        '
        Me.Panel17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel17.Controls.Add(Me.labStbslicecake)
        Me.Panel17.Controls.Add(Me.btnStbslicecake)
        Me.Panel17.Location = New System.Drawing.Point(51, 375)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(274, 254)
        Me.Panel17.TabIndex = 3
        '
        'labStbslicecake
        '
        Me.labStbslicecake.AutoSize = True
        Me.labStbslicecake.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labStbslicecake.Location = New System.Drawing.Point(46, 22)
        Me.labStbslicecake.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labStbslicecake.Name = "labStbslicecake"
        Me.labStbslicecake.Size = New System.Drawing.Size(178, 31)
        Me.labStbslicecake.TabIndex = 1
        Me.labStbslicecake.Text = "Stb slice Cake"
        '
        'btnStbslicecake
        '
        Me.btnStbslicecake.BackColor = System.Drawing.Color.Silver
        Me.btnStbslicecake.BackgroundImage = My.Resources.Resources.DM_20230415133241_001__1_1
        Me.btnStbslicecake.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnStbslicecake.FlatAppearance.BorderSize = 0
        Me.btnStbslicecake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStbslicecake.Location = New System.Drawing.Point(21, 60)
        Me.btnStbslicecake.Margin = New System.Windows.Forms.Padding(4)
        Me.btnStbslicecake.Name = "btnStbslicecake"
        Me.btnStbslicecake.Size = New System.Drawing.Size(231, 183)
        Me.btnStbslicecake.TabIndex = 0
        Me.btnStbslicecake.UseVisualStyleBackColor = False
        '
        'Panel18
        '
        Me.Panel18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel18.Controls.Add(Me.labLayeredcake)
        Me.Panel18.Controls.Add(Me.btnLayeredcake)
        Me.Panel18.Location = New System.Drawing.Point(366, 81)
        Me.Panel18.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(274, 254)
        Me.Panel18.TabIndex = 2
        '
        'labLayeredcake
        '
        Me.labLayeredcake.AutoSize = True
        Me.labLayeredcake.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labLayeredcake.Location = New System.Drawing.Point(62, 22)
        Me.labLayeredcake.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labLayeredcake.Name = "labLayeredcake"
        Me.labLayeredcake.Size = New System.Drawing.Size(170, 31)
        Me.labLayeredcake.TabIndex = 1
        Me.labLayeredcake.Text = "Layered cake"
        '
        'btnLayeredcake
        '
        Me.btnLayeredcake.BackColor = System.Drawing.Color.Silver
        Me.btnLayeredcake.BackgroundImage = My.Resources.Resources.DM_20230415133228_0011
        Me.btnLayeredcake.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnLayeredcake.FlatAppearance.BorderSize = 0
        Me.btnLayeredcake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLayeredcake.Location = New System.Drawing.Point(21, 60)
        Me.btnLayeredcake.Margin = New System.Windows.Forms.Padding(4)
        Me.btnLayeredcake.Name = "btnLayeredcake"
        Me.btnLayeredcake.Size = New System.Drawing.Size(231, 183)
        Me.btnLayeredcake.TabIndex = 0
        Me.btnLayeredcake.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel19.Controls.Add(Me.labPinkcake)
        Me.Panel19.Controls.Add(Me.btnPinkcake)
        Me.Panel19.Location = New System.Drawing.Point(51, 81)
        Me.Panel19.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(274, 254)
        Me.Panel19.TabIndex = 0
        '
        'labPinkcake
        '
        Me.labPinkcake.AutoSize = True
        Me.labPinkcake.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labPinkcake.Location = New System.Drawing.Point(72, 22)
        Me.labPinkcake.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labPinkcake.Name = "labPinkcake"
        Me.labPinkcake.Size = New System.Drawing.Size(128, 31)
        Me.labPinkcake.TabIndex = 1
        Me.labPinkcake.Text = "Pink cake"
        '
        'btnPinkcake
        '
        Me.btnPinkcake.BackColor = System.Drawing.Color.Silver
        Me.btnPinkcake.BackgroundImage = My.Resources.Resources.DM_20230415133221_0011
        Me.btnPinkcake.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnPinkcake.FlatAppearance.BorderSize = 0
        Me.btnPinkcake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPinkcake.Location = New System.Drawing.Point(21, 60)
        Me.btnPinkcake.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPinkcake.Name = "btnPinkcake"
        Me.btnPinkcake.Size = New System.Drawing.Size(231, 183)
        Me.btnPinkcake.TabIndex = 0
        Me.btnPinkcake.UseVisualStyleBackColor = False
        '
        'pnlMyCart
        '
        Me.pnlMyCart.BackColor = System.Drawing.SystemColors.Control
        Me.pnlMyCart.Controls.Add(Me.btnDel)
        Me.pnlMyCart.Controls.Add(Me.cartNames)
        Me.pnlMyCart.Controls.Add(Me.btnSend)
        Me.pnlMyCart.Controls.Add(Me.PictureBox2)
        Me.pnlMyCart.Controls.Add(Me.PictureBox1)
        Me.pnlMyCart.Controls.Add(Me.Label20)
        Me.pnlMyCart.Location = New System.Drawing.Point(300, 51)
        Me.pnlMyCart.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlMyCart.Name = "pnlMyCart"
        Me.pnlMyCart.Size = New System.Drawing.Size(1024, 700)
        Me.pnlMyCart.TabIndex = 6
        '
        'btnDel
        '
        Me.btnDel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDel.Font = New System.Drawing.Font("Swis721 BlkCn BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDel.Location = New System.Drawing.Point(554, 523)
        Me.btnDel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(156, 50)
        Me.btnDel.TabIndex = 16
        Me.btnDel.Text = "clear all"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'cartNames
        '
        Me.cartNames.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.cartNames.Location = New System.Drawing.Point(392, 124)
        Me.cartNames.Margin = New System.Windows.Forms.Padding(4)
        Me.cartNames.Multiline = True
        Me.cartNames.Name = "cartNames"
        Me.cartNames.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.cartNames.Size = New System.Drawing.Size(244, 379)
        Me.cartNames.TabIndex = 15
        '
        'btnSend
        '
        Me.btnSend.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSend.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSend.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSend.Font = New System.Drawing.Font("Swis721 BlkCn BT", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSend.Location = New System.Drawing.Point(294, 523)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(156, 50)
        Me.btnSend.TabIndex = 4
        Me.btnSend.Text = "order dishes"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.food_monster2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(684, 230)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(314, 276)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.food_monster11
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(20, 192)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(320, 314)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label20.Location = New System.Drawing.Point(448, 58)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(129, 39)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "My cart"
        '
        'pnlAboutUs
        '
        Me.pnlAboutUs.Controls.Add(Me.Label10)
        Me.pnlAboutUs.Controls.Add(Me.Label29)
        Me.pnlAboutUs.Controls.Add(Me.Label28)
        Me.pnlAboutUs.Controls.Add(Me.Label27)
        Me.pnlAboutUs.Controls.Add(Me.Label25)
        Me.pnlAboutUs.Location = New System.Drawing.Point(300, 51)
        Me.pnlAboutUs.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlAboutUs.Name = "pnlAboutUs"
        Me.pnlAboutUs.Size = New System.Drawing.Size(1024, 700)
        Me.pnlAboutUs.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("新宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(81, 404)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(164, 21)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "祝您用餐愉快！"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("新宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label29.Location = New System.Drawing.Point(39, 338)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(868, 21)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "查看所选商品，最后点击下单，等待配餐服务端发送的收到订单，则厨房接受订单成功。"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("新宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.Location = New System.Drawing.Point(37, 272)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(934, 21)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "填写个人信息，然后可以在汉堡界面、饮品界面和甜品界面进行选餐，选择完毕，在购物车界面"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("新宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label27.Location = New System.Drawing.Point(81, 206)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(890, 21)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "然后，在连接界面选择端口号，点击连接等待连接成功。连接成功后，进入个人信息界面，"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("微软雅黑", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label25.Location = New System.Drawing.Point(428, 93)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(99, 36)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "说明书"
        '
        'pnlPort
        '
        Me.pnlPort.Controls.Add(Me.txtReceive)
        Me.pnlPort.Controls.Add(Me.txtMessage)
        Me.pnlPort.Controls.Add(Me.lbSend)
        Me.pnlPort.Controls.Add(Me.labLinkstate)
        Me.pnlPort.Controls.Add(Me.labReceive)
        Me.pnlPort.Controls.Add(Me.labSend)
        Me.pnlPort.Controls.Add(Me.txtPort)
        Me.pnlPort.Controls.Add(Me.txtAddress)
        Me.pnlPort.Controls.Add(Me.Label3)
        Me.pnlPort.Controls.Add(Me.link_message)
        Me.pnlPort.Controls.Add(Me.Label1)
        Me.pnlPort.Controls.Add(Me.btnConnect)
        Me.pnlPort.Location = New System.Drawing.Point(300, 51)
        Me.pnlPort.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlPort.Name = "pnlPort"
        Me.pnlPort.Size = New System.Drawing.Size(1024, 700)
        Me.pnlPort.TabIndex = 16
        '
        'txtReceive
        '
        Me.txtReceive.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtReceive.Location = New System.Drawing.Point(119, 343)
        Me.txtReceive.Margin = New System.Windows.Forms.Padding(4)
        Me.txtReceive.Multiline = True
        Me.txtReceive.Name = "txtReceive"
        Me.txtReceive.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReceive.Size = New System.Drawing.Size(306, 275)
        Me.txtReceive.TabIndex = 15
        '
        'txtMessage
        '
        Me.txtMessage.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtMessage.Location = New System.Drawing.Point(120, 178)
        Me.txtMessage.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMessage.Size = New System.Drawing.Size(306, 92)
        Me.txtMessage.TabIndex = 14
        '
        'lbSend
        '
        Me.lbSend.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.lbSend.Location = New System.Drawing.Point(472, 178)
        Me.lbSend.Margin = New System.Windows.Forms.Padding(4)
        Me.lbSend.Multiline = True
        Me.lbSend.Name = "lbSend"
        Me.lbSend.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lbSend.Size = New System.Drawing.Size(377, 440)
        Me.lbSend.TabIndex = 13
        '
        'labLinkstate
        '
        Me.labLinkstate.AutoSize = True
        Me.labLinkstate.Font = New System.Drawing.Font("隶书", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labLinkstate.Location = New System.Drawing.Point(114, 129)
        Me.labLinkstate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labLinkstate.Name = "labLinkstate"
        Me.labLinkstate.Size = New System.Drawing.Size(148, 29)
        Me.labLinkstate.TabIndex = 11
        Me.labLinkstate.Text = "连接状态:"
        '
        'labReceive
        '
        Me.labReceive.AutoSize = True
        Me.labReceive.Font = New System.Drawing.Font("隶书", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labReceive.Location = New System.Drawing.Point(115, 303)
        Me.labReceive.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labReceive.Name = "labReceive"
        Me.labReceive.Size = New System.Drawing.Size(163, 29)
        Me.labReceive.TabIndex = 10
        Me.labReceive.Text = "接收数据："
        '
        'labSend
        '
        Me.labSend.AutoSize = True
        Me.labSend.Font = New System.Drawing.Font("隶书", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.labSend.Location = New System.Drawing.Point(467, 130)
        Me.labSend.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.labSend.Name = "labSend"
        Me.labSend.Size = New System.Drawing.Size(163, 29)
        Me.labSend.TabIndex = 8
        Me.labSend.Text = "发送数据："
        '
        'txtPort
        '
        Me.txtPort.Font = New System.Drawing.Font("Microsoft YaHei UI", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtPort.Location = New System.Drawing.Point(747, 50)
        Me.txtPort.Margin = New System.Windows.Forms.Padding(6)
        Me.txtPort.Multiline = True
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(100, 36)
        Me.txtPort.TabIndex = 10
        Me.txtPort.Text = "4000"
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("Microsoft YaHei UI", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.txtAddress.Location = New System.Drawing.Point(294, 52)
        Me.txtAddress.Margin = New System.Windows.Forms.Padding(6)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(194, 34)
        Me.txtAddress.TabIndex = 4
        Me.txtAddress.Text = "192.168.4.1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("隶书", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(563, 50)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(163, 29)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "通信端口："
        '
        'link_message
        '
        Me.link_message.AutoSize = True
        Me.link_message.Font = New System.Drawing.Font("隶书", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.link_message.Location = New System.Drawing.Point(516, 130)
        Me.link_message.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.link_message.Name = "link_message"
        Me.link_message.Size = New System.Drawing.Size(0, 24)
        Me.link_message.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("隶书", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(114, 47)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(163, 29)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "连接地址："
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(875, 47)
        Me.btnConnect.Margin = New System.Windows.Forms.Padding(4)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(112, 39)
        Me.btnConnect.TabIndex = 0
        Me.btnConnect.Text = "开始连接"
        Me.btnConnect.UseVisualStyleBackColor = True
        '
        'pnlInfo
        '
        Me.pnlInfo.Controls.Add(Me.pnumBox)
        Me.pnlInfo.Controls.Add(Me.Label9)
        Me.pnlInfo.Controls.Add(Me.Label8)
        Me.pnlInfo.Controls.Add(Me.Label7)
        Me.pnlInfo.Controls.Add(Me.nameBox)
        Me.pnlInfo.Controls.Add(Me.Label5)
        Me.pnlInfo.Controls.Add(Me.locaBox)
        Me.pnlInfo.Controls.Add(Me.Label2)
        Me.pnlInfo.Location = New System.Drawing.Point(300, 51)
        Me.pnlInfo.Name = "pnlInfo"
        Me.pnlInfo.Size = New System.Drawing.Size(1024, 700)
        Me.pnlInfo.TabIndex = 16
        '
        'pnumBox
        '
        Me.pnumBox.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.pnumBox.Location = New System.Drawing.Point(424, 351)
        Me.pnumBox.Name = "pnumBox"
        Me.pnumBox.Size = New System.Drawing.Size(220, 39)
        Me.pnumBox.TabIndex = 9
        Me.pnumBox.Text = "************"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(289, 346)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 28)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "电话："
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(406, 65)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(128, 28)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "基本信息"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(363, 227)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 18)
        Me.Label7.TabIndex = 6
        '
        'nameBox
        '
        Me.nameBox.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.nameBox.Location = New System.Drawing.Point(421, 188)
        Me.nameBox.Name = "nameBox"
        Me.nameBox.Size = New System.Drawing.Size(223, 39)
        Me.nameBox.TabIndex = 4
        Me.nameBox.Text = "张先生"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(289, 199)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 28)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "称呼："
        '
        'locaBox
        '
        Me.locaBox.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.locaBox.Location = New System.Drawing.Point(424, 270)
        Me.locaBox.Name = "locaBox"
        Me.locaBox.Size = New System.Drawing.Size(220, 39)
        Me.locaBox.TabIndex = 1
        Me.locaBox.Text = "1车厢2号位"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(289, 270)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 28)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "位置："
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(61, 4)
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1324, 747)
        Me.Controls.Add(Me.pnlPort)
        Me.Controls.Add(Me.pnlInfo)
        Me.Controls.Add(Me.pnlMyCart)
        Me.Controls.Add(Me.pnlAboutUs)
        Me.Controls.Add(Me.pnlDeserts)
        Me.Controls.Add(Me.pnlDrinks)
        Me.Controls.Add(Me.pnlFoods)
        Me.Controls.Add(Me.pnlHeight)
        Me.Controls.Add(Me.pnlLeftSide)
        Me.Controls.Add(Me.pnlTopSide)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.pnlLeftSide.ResumeLayout(False)
        Me.pnlLeftSide.PerformLayout()
        CType(Me.minimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxmize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFoods.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlFood.ResumeLayout(False)
        Me.pnlFood.PerformLayout()
        Me.pnlDrinks.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.pnlDeserts.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.pnlMyCart.ResumeLayout(False)
        Me.pnlMyCart.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAboutUs.ResumeLayout(False)
        Me.pnlAboutUs.PerformLayout()
        Me.pnlPort.ResumeLayout(False)
        Me.pnlPort.PerformLayout()
        Me.pnlInfo.ResumeLayout(False)
        Me.pnlInfo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlLeftSide As Panel
    Friend WithEvents btnFoods As Button
    Friend WithEvents pnlHeight As Panel
    Friend WithEvents btnAboutUs As Button
    Friend WithEvents btnMyCart As Button
    Friend WithEvents btnDesserts As Button
    Friend WithEvents btnDrinks As Button
    Friend WithEvents pnlTopSide As Panel
    Friend WithEvents pnlFoods As Panel
    Friend WithEvents pnlFood As Panel
    Friend WithEvents btnHamburger As Button
    Friend WithEvents labHamburger As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents labFriedchicken As Label
    Friend WithEvents btnFriedchicken As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents labHotdog As Label
    Friend WithEvents btnHotdog As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents labCoco As Label
    Friend WithEvents btnCoco As Button
    Friend WithEvents Panel5 As Panel
    Friend WithEvents labSetmeal As Label
    Friend WithEvents btnSetmeal As Button
    Friend WithEvents Panel6 As Panel
    Friend WithEvents labFrenchfries As Label
    Friend WithEvents btnFrenchfries As Button
    Friend WithEvents pnlDrinks As Panel
    Friend WithEvents Panel8 As Panel
    Friend WithEvents labMilk As Label
    Friend WithEvents btnMilk As Button
    Friend WithEvents Panel9 As Panel
    Friend WithEvents labMatcha As Label
    Friend WithEvents btnMatcha As Button
    Friend WithEvents Panel10 As Panel
    Friend WithEvents labCoffee As Label
    Friend WithEvents btnCoffee As Button
    Friend WithEvents Panel11 As Panel
    Friend WithEvents labLemonade As Label
    Friend WithEvents btnLemonade As Button
    Friend WithEvents Panel12 As Panel
    Friend WithEvents labMilkytea As Label
    Friend WithEvents btnMilkytea As Button
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Label12 As Label
    Friend WithEvents btnOrangejuice As Button
    Friend WithEvents pnlDeserts As Panel
    Friend WithEvents Panel14 As Panel
    Friend WithEvents labDonut As Label
    Friend WithEvents btnDonut As Button
    Friend WithEvents Panel15 As Panel
    Friend WithEvents labStbblockcake As Label
    Friend WithEvents btnStbblockcake As Button
    Friend WithEvents Panel16 As Panel
    Friend WithEvents labOrangecake As Label
    Friend WithEvents btnOrangecake As Button
    Friend WithEvents Panel17 As Panel
    Friend WithEvents labStbslicecake As Label
    Friend WithEvents btnStbslicecake As Button
    Friend WithEvents Panel18 As Panel
    Friend WithEvents labLayeredcake As Label
    Friend WithEvents btnLayeredcake As Button
    Friend WithEvents Panel19 As Panel
    Friend WithEvents labPinkcake As Label
    Friend WithEvents btnPinkcake As Button
    Friend WithEvents pnlMyCart As Panel
    Friend WithEvents pnlAboutUs As Panel
    Friend WithEvents minimize As PictureBox
    Friend WithEvents maxmize As PictureBox
    Friend WithEvents picClose As PictureBox
    Friend WithEvents labOrangejuice As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents btnSend As Button
    Friend WithEvents pnlPort As Panel
    Friend WithEvents labLinkstate As Label
    Friend WithEvents labReceive As Label
    Friend WithEvents labSend As Label
    Friend WithEvents txtPort As TextBox
    Friend WithEvents txtAddress As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents link_message As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents btnConnect As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents btnLink As Button
    Friend WithEvents txtMessage As TextBox
    Friend WithEvents lbSend As TextBox
    Friend WithEvents txtReceive As TextBox
    Friend WithEvents cartNames As TextBox
    Friend WithEvents btnInfo As Button
    Friend WithEvents pnlInfo As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents nameBox As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents locaBox As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents Label8 As Label
    Friend WithEvents pnumBox As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents btnDel As Button
End Class
