<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AuctionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmailSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.txtPics = New QSS.Components.Windows.Forms.NumberBox
        Me.chkPicpack2 = New System.Windows.Forms.CheckBox
        Me.chkPicpack = New System.Windows.Forms.CheckBox
        Me.chkSupersize = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.txtTotalfee = New System.Windows.Forms.TextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.txtPaypalfee = New System.Windows.Forms.TextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.txtFinalfee = New System.Windows.Forms.TextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.txtListfee = New System.Windows.Forms.TextBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.GBAuctionOptions = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.chkGift = New System.Windows.Forms.CheckBox
        Me.chkBorder = New System.Windows.Forms.CheckBox
        Me.chkHomefeatured = New System.Windows.Forms.CheckBox
        Me.chkGalleryfeatured = New System.Windows.Forms.CheckBox
        Me.chkFeaturedplus = New System.Windows.Forms.CheckBox
        Me.chkHighlight = New System.Windows.Forms.CheckBox
        Me.chkPropack = New System.Windows.Forms.CheckBox
        Me.chk10Day = New System.Windows.Forms.CheckBox
        Me.chkScheduled = New System.Windows.Forms.CheckBox
        Me.chkBold = New System.Windows.Forms.CheckBox
        Me.chkSubtitle = New System.Windows.Forms.CheckBox
        Me.chkListdesigner = New System.Windows.Forms.CheckBox
        Me.chkGallery = New System.Windows.Forms.CheckBox
        Me.chkValuePack = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.txtShip = New QSS.Components.Windows.Forms.NumberBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.txtItems = New QSS.Components.Windows.Forms.NumberBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkPaypal = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.txtBuyNow = New QSS.Components.Windows.Forms.NumberBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.txtReserve = New QSS.Components.Windows.Forms.NumberBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.txtSell = New QSS.Components.Windows.Forms.NumberBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtList = New QSS.Components.Windows.Forms.NumberBox
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.txtPics2 = New QSS.Components.Windows.Forms.NumberBox
        Me.chkPicpack3 = New System.Windows.Forms.CheckBox
        Me.chkSupersize2 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GBStoreOptions = New System.Windows.Forms.GroupBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.chkBorder2 = New System.Windows.Forms.CheckBox
        Me.chkFeaturedplus2 = New System.Windows.Forms.CheckBox
        Me.chkHighlight2 = New System.Windows.Forms.CheckBox
        Me.chkBold2 = New System.Windows.Forms.CheckBox
        Me.chkSubtitle2 = New System.Windows.Forms.CheckBox
        Me.chkListDesigner2 = New System.Windows.Forms.CheckBox
        Me.chkGallery2 = New System.Windows.Forms.CheckBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.chkPaypal2 = New System.Windows.Forms.CheckBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.txtShip2 = New QSS.Components.Windows.Forms.NumberBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.chkCredit = New System.Windows.Forms.CheckBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.txtSell2 = New QSS.Components.Windows.Forms.NumberBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.txtList2 = New QSS.Components.Windows.Forms.NumberBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.BalloonToolTip1 = New QSS.Components.Windows.Forms.BalloonToolTip(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GBAuctionOptions.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GBStoreOptions.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.MenuStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Visible
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(711, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AuctionToolStripMenuItem, Me.StoreToolStripMenuItem})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(72, 20)
        Me.AboutToolStripMenuItem.Text = "Calculators"
        '
        'AuctionToolStripMenuItem
        '
        Me.AuctionToolStripMenuItem.Image = My.Resources.Resources.money_bag
        Me.AuctionToolStripMenuItem.Name = "AuctionToolStripMenuItem"
        Me.AuctionToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.AuctionToolStripMenuItem.Text = "Auction"
        '
        'StoreToolStripMenuItem
        '
        Me.StoreToolStripMenuItem.Image = My.Resources.Resources.home
        Me.StoreToolStripMenuItem.Name = "StoreToolStripMenuItem"
        Me.StoreToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.StoreToolStripMenuItem.Text = "Store"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmailSupportToolStripMenuItem, Me.AboutToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'EmailSupportToolStripMenuItem
        '
        Me.EmailSupportToolStripMenuItem.Name = "EmailSupportToolStripMenuItem"
        Me.EmailSupportToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.EmailSupportToolStripMenuItem.Text = "Email Support"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(150, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.txtPics)
        Me.GroupBox31.Controls.Add(Me.chkPicpack2)
        Me.GroupBox31.Controls.Add(Me.chkPicpack)
        Me.GroupBox31.Controls.Add(Me.chkSupersize)
        Me.GroupBox31.Controls.Add(Me.Label1)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.Location = New System.Drawing.Point(12, 252)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(257, 93)
        Me.GroupBox31.TabIndex = 2
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Pictures"
        '
        'txtPics
        '
        Me.txtPics.Location = New System.Drawing.Point(16, 45)
        Me.txtPics.MaxLength = 32767
        Me.txtPics.Name = "txtPics"
        Me.txtPics.Size = New System.Drawing.Size(100, 22)
        Me.txtPics.TabIndex = 0
        Me.txtPics.Text = "1"
        Me.txtPics.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkPicpack2
        '
        Me.chkPicpack2.AutoSize = True
        Me.chkPicpack2.Checked = My.MySettings.Default.AuctionPicPack12
        Me.chkPicpack2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionPicPack12", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPicpack2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPicpack2.Location = New System.Drawing.Point(135, 62)
        Me.chkPicpack2.Name = "chkPicpack2"
        Me.chkPicpack2.Size = New System.Drawing.Size(119, 19)
        Me.chkPicpack2.TabIndex = 4
        Me.chkPicpack2.Text = "Picture Pack (12)"
        Me.chkPicpack2.UseVisualStyleBackColor = True
        '
        'chkPicpack
        '
        Me.chkPicpack.AutoSize = True
        Me.chkPicpack.Checked = My.MySettings.Default.AuctionPicPack6
        Me.chkPicpack.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionPicPack6", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPicpack.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPicpack.Location = New System.Drawing.Point(135, 39)
        Me.chkPicpack.Name = "chkPicpack"
        Me.chkPicpack.Size = New System.Drawing.Size(109, 19)
        Me.chkPicpack.TabIndex = 3
        Me.chkPicpack.Text = "Picture Pack(6)"
        Me.chkPicpack.UseVisualStyleBackColor = True
        '
        'chkSupersize
        '
        Me.chkSupersize.AutoSize = True
        Me.chkSupersize.Checked = My.MySettings.Default.AuctionSupersize
        Me.chkSupersize.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionSupersize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkSupersize.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSupersize.Location = New System.Drawing.Point(135, 16)
        Me.chkSupersize.Name = "chkSupersize"
        Me.chkSupersize.Size = New System.Drawing.Size(81, 19)
        Me.chkSupersize.TabIndex = 0
        Me.chkSupersize.Text = "Supersize"
        Me.chkSupersize.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Number of Pictures"
        '
        'btnCalc
        '
        Me.btnCalc.BackColor = System.Drawing.SystemColors.Control
        Me.btnCalc.Location = New System.Drawing.Point(12, 12)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc.TabIndex = 6
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.UseVisualStyleBackColor = False
        '
        'btnReset
        '
        Me.btnReset.BackColor = System.Drawing.SystemColors.Control
        Me.btnReset.Location = New System.Drawing.Point(12, 51)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 7
        Me.btnReset.Text = "Reset"
        Me.BalloonToolTip1.SetToolTip(Me.btnReset, "Clear All Textboxes")
        Me.btnReset.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GroupBox15)
        Me.GroupBox5.Controls.Add(Me.GroupBox14)
        Me.GroupBox5.Controls.Add(Me.GroupBox13)
        Me.GroupBox5.Controls.Add(Me.GroupBox12)
        Me.GroupBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(469, 37)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(231, 216)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Fee Summary"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.txtTotalfee)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(14, 161)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(200, 49)
        Me.GroupBox15.TabIndex = 3
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Total Fees"
        '
        'txtTotalfee
        '
        Me.txtTotalfee.BackColor = System.Drawing.Color.White
        Me.txtTotalfee.Location = New System.Drawing.Point(50, 18)
        Me.txtTotalfee.Name = "txtTotalfee"
        Me.txtTotalfee.ReadOnly = True
        Me.txtTotalfee.Size = New System.Drawing.Size(100, 21)
        Me.txtTotalfee.TabIndex = 0
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.txtPaypalfee)
        Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(14, 115)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(200, 49)
        Me.GroupBox14.TabIndex = 2
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "PayPal Fee"
        '
        'txtPaypalfee
        '
        Me.txtPaypalfee.BackColor = System.Drawing.Color.White
        Me.txtPaypalfee.Location = New System.Drawing.Point(50, 18)
        Me.txtPaypalfee.Name = "txtPaypalfee"
        Me.txtPaypalfee.ReadOnly = True
        Me.txtPaypalfee.Size = New System.Drawing.Size(100, 21)
        Me.txtPaypalfee.TabIndex = 0
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.txtFinalfee)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(14, 70)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(200, 49)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Final Value Fee"
        '
        'txtFinalfee
        '
        Me.txtFinalfee.BackColor = System.Drawing.Color.White
        Me.txtFinalfee.Location = New System.Drawing.Point(50, 18)
        Me.txtFinalfee.Name = "txtFinalfee"
        Me.txtFinalfee.ReadOnly = True
        Me.txtFinalfee.Size = New System.Drawing.Size(100, 21)
        Me.txtFinalfee.TabIndex = 0
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.txtListfee)
        Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox12.Location = New System.Drawing.Point(14, 24)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(200, 49)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Listing Fee"
        '
        'txtListfee
        '
        Me.txtListfee.BackColor = System.Drawing.Color.White
        Me.txtListfee.Location = New System.Drawing.Point(50, 19)
        Me.txtListfee.Name = "txtListfee"
        Me.txtListfee.ReadOnly = True
        Me.txtListfee.Size = New System.Drawing.Size(100, 21)
        Me.txtListfee.TabIndex = 0
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.Control
        Me.btnExit.Location = New System.Drawing.Point(22, 126)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'GBAuctionOptions
        '
        Me.GBAuctionOptions.Controls.Add(Me.Button2)
        Me.GBAuctionOptions.Controls.Add(Me.chkGift)
        Me.GBAuctionOptions.Controls.Add(Me.chkBorder)
        Me.GBAuctionOptions.Controls.Add(Me.chkHomefeatured)
        Me.GBAuctionOptions.Controls.Add(Me.chkGalleryfeatured)
        Me.GBAuctionOptions.Controls.Add(Me.chkFeaturedplus)
        Me.GBAuctionOptions.Controls.Add(Me.chkHighlight)
        Me.GBAuctionOptions.Controls.Add(Me.chkPropack)
        Me.GBAuctionOptions.Controls.Add(Me.chk10Day)
        Me.GBAuctionOptions.Controls.Add(Me.chkScheduled)
        Me.GBAuctionOptions.Controls.Add(Me.chkBold)
        Me.GBAuctionOptions.Controls.Add(Me.chkSubtitle)
        Me.GBAuctionOptions.Controls.Add(Me.chkListdesigner)
        Me.GBAuctionOptions.Controls.Add(Me.chkGallery)
        Me.GBAuctionOptions.Controls.Add(Me.chkValuePack)
        Me.GBAuctionOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBAuctionOptions.Location = New System.Drawing.Point(275, 37)
        Me.GBAuctionOptions.Name = "GBAuctionOptions"
        Me.GBAuctionOptions.Size = New System.Drawing.Size(174, 386)
        Me.GBAuctionOptions.TabIndex = 4
        Me.GBAuctionOptions.TabStop = False
        Me.GBAuctionOptions.Text = "Listing Upgrades"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(135, 357)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(33, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "R"
        Me.BalloonToolTip1.SetToolTip(Me.Button2, "Uncheck All Listing Options")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'chkGift
        '
        Me.chkGift.AutoSize = True
        Me.chkGift.Checked = My.MySettings.Default.AuctionGift
        Me.chkGift.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionGift", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkGift.Location = New System.Drawing.Point(11, 357)
        Me.chkGift.Name = "chkGift"
        Me.chkGift.Size = New System.Drawing.Size(102, 20)
        Me.chkGift.TabIndex = 13
        Me.chkGift.Text = "Gift Services"
        Me.chkGift.UseVisualStyleBackColor = True
        '
        'chkBorder
        '
        Me.chkBorder.AutoSize = True
        Me.chkBorder.Checked = My.MySettings.Default.AuctionBorder
        Me.chkBorder.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionBorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkBorder.Location = New System.Drawing.Point(11, 331)
        Me.chkBorder.Name = "chkBorder"
        Me.chkBorder.Size = New System.Drawing.Size(68, 20)
        Me.chkBorder.TabIndex = 12
        Me.chkBorder.Text = "Border"
        Me.chkBorder.UseVisualStyleBackColor = True
        '
        'chkHomefeatured
        '
        Me.chkHomefeatured.AutoSize = True
        Me.chkHomefeatured.Checked = My.MySettings.Default.AuctionHomeFeatured
        Me.chkHomefeatured.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionHomeFeatured", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkHomefeatured.Location = New System.Drawing.Point(11, 305)
        Me.chkHomefeatured.Name = "chkHomefeatured"
        Me.chkHomefeatured.Size = New System.Drawing.Size(157, 20)
        Me.chkHomefeatured.TabIndex = 11
        Me.chkHomefeatured.Text = "Home Page Featured"
        Me.chkHomefeatured.UseVisualStyleBackColor = True
        '
        'chkGalleryfeatured
        '
        Me.chkGalleryfeatured.AutoSize = True
        Me.chkGalleryfeatured.Checked = My.MySettings.Default.AuctionGalleryFeatured
        Me.chkGalleryfeatured.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionGalleryFeatured", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkGalleryfeatured.Location = New System.Drawing.Point(11, 279)
        Me.chkGalleryfeatured.Name = "chkGalleryfeatured"
        Me.chkGalleryfeatured.Size = New System.Drawing.Size(127, 20)
        Me.chkGalleryfeatured.TabIndex = 10
        Me.chkGalleryfeatured.Text = "Gallery Featured"
        Me.chkGalleryfeatured.UseVisualStyleBackColor = True
        '
        'chkFeaturedplus
        '
        Me.chkFeaturedplus.AutoSize = True
        Me.chkFeaturedplus.Checked = My.MySettings.Default.AuctionFeaturedPlus
        Me.chkFeaturedplus.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionFeaturedPlus", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkFeaturedplus.Location = New System.Drawing.Point(11, 253)
        Me.chkFeaturedplus.Name = "chkFeaturedplus"
        Me.chkFeaturedplus.Size = New System.Drawing.Size(110, 20)
        Me.chkFeaturedplus.TabIndex = 9
        Me.chkFeaturedplus.Text = "Featured Plus"
        Me.chkFeaturedplus.UseVisualStyleBackColor = True
        '
        'chkHighlight
        '
        Me.chkHighlight.AutoSize = True
        Me.chkHighlight.Checked = My.MySettings.Default.AuctionHighlight
        Me.chkHighlight.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionHighlight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkHighlight.Location = New System.Drawing.Point(11, 227)
        Me.chkHighlight.Name = "chkHighlight"
        Me.chkHighlight.Size = New System.Drawing.Size(79, 20)
        Me.chkHighlight.TabIndex = 8
        Me.chkHighlight.Text = "Highlight"
        Me.chkHighlight.UseVisualStyleBackColor = True
        '
        'chkPropack
        '
        Me.chkPropack.AutoSize = True
        Me.chkPropack.Checked = My.MySettings.Default.AuctionProPack
        Me.chkPropack.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionProPack", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPropack.Location = New System.Drawing.Point(11, 201)
        Me.chkPropack.Name = "chkPropack"
        Me.chkPropack.Size = New System.Drawing.Size(82, 20)
        Me.chkPropack.TabIndex = 7
        Me.chkPropack.Text = "Pro Pack"
        Me.chkPropack.UseVisualStyleBackColor = True
        '
        'chk10Day
        '
        Me.chk10Day.AutoSize = True
        Me.chk10Day.Checked = My.MySettings.Default.Auction10Day
        Me.chk10Day.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "Auction10Day", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chk10Day.Location = New System.Drawing.Point(11, 175)
        Me.chk10Day.Name = "chk10Day"
        Me.chk10Day.Size = New System.Drawing.Size(110, 20)
        Me.chk10Day.TabIndex = 6
        Me.chk10Day.Text = "10 Day Listing"
        Me.chk10Day.UseVisualStyleBackColor = True
        '
        'chkScheduled
        '
        Me.chkScheduled.AutoSize = True
        Me.chkScheduled.Checked = My.MySettings.Default.AuctionScheduled
        Me.chkScheduled.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionScheduled", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkScheduled.Location = New System.Drawing.Point(11, 149)
        Me.chkScheduled.Name = "chkScheduled"
        Me.chkScheduled.Size = New System.Drawing.Size(133, 20)
        Me.chkScheduled.TabIndex = 5
        Me.chkScheduled.Text = "Scheduled Listing"
        Me.chkScheduled.UseVisualStyleBackColor = True
        '
        'chkBold
        '
        Me.chkBold.AutoSize = True
        Me.chkBold.Checked = My.MySettings.Default.AuctionBold
        Me.chkBold.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionBold", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkBold.Location = New System.Drawing.Point(11, 123)
        Me.chkBold.Name = "chkBold"
        Me.chkBold.Size = New System.Drawing.Size(55, 20)
        Me.chkBold.TabIndex = 4
        Me.chkBold.Text = "Bold"
        Me.chkBold.UseVisualStyleBackColor = True
        '
        'chkSubtitle
        '
        Me.chkSubtitle.AutoSize = True
        Me.chkSubtitle.Checked = My.MySettings.Default.AuctionSubtitle
        Me.chkSubtitle.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionSubtitle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkSubtitle.Location = New System.Drawing.Point(11, 97)
        Me.chkSubtitle.Name = "chkSubtitle"
        Me.chkSubtitle.Size = New System.Drawing.Size(71, 20)
        Me.chkSubtitle.TabIndex = 3
        Me.chkSubtitle.Text = "Subtitle"
        Me.chkSubtitle.UseVisualStyleBackColor = True
        '
        'chkListdesigner
        '
        Me.chkListdesigner.AutoSize = True
        Me.chkListdesigner.Checked = My.MySettings.Default.AuctionListDesigner
        Me.chkListdesigner.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionListDesigner", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkListdesigner.Location = New System.Drawing.Point(11, 71)
        Me.chkListdesigner.Name = "chkListdesigner"
        Me.chkListdesigner.Size = New System.Drawing.Size(123, 20)
        Me.chkListdesigner.TabIndex = 2
        Me.chkListdesigner.Text = "Listing Designer"
        Me.chkListdesigner.UseVisualStyleBackColor = True
        '
        'chkGallery
        '
        Me.chkGallery.AutoSize = True
        Me.chkGallery.Checked = My.MySettings.Default.AuctionGallery
        Me.chkGallery.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionGallery", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkGallery.Location = New System.Drawing.Point(11, 45)
        Me.chkGallery.Name = "chkGallery"
        Me.chkGallery.Size = New System.Drawing.Size(70, 20)
        Me.chkGallery.TabIndex = 1
        Me.chkGallery.Text = "Gallery"
        Me.chkGallery.UseVisualStyleBackColor = True
        '
        'chkValuePack
        '
        Me.chkValuePack.AutoSize = True
        Me.chkValuePack.Checked = My.MySettings.Default.AuctionValuePack
        Me.chkValuePack.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionValuePack", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkValuePack.Location = New System.Drawing.Point(11, 19)
        Me.chkValuePack.Name = "chkValuePack"
        Me.chkValuePack.Size = New System.Drawing.Size(96, 20)
        Me.chkValuePack.TabIndex = 0
        Me.chkValuePack.Text = "Value Pack"
        Me.chkValuePack.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox11)
        Me.GroupBox3.Controls.Add(Me.GroupBox10)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 174)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(257, 72)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.txtShip)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(135, 12)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(116, 49)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Shipping Charge"
        '
        'txtShip
        '
        Me.txtShip.AllowDecimalSeparator = True
        Me.txtShip.Location = New System.Drawing.Point(9, 22)
        Me.txtShip.MaxLength = 32767
        Me.txtShip.Name = "txtShip"
        Me.txtShip.Size = New System.Drawing.Size(100, 21)
        Me.txtShip.TabIndex = 0
        Me.txtShip.Text = ""
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.txtItems)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(116, 49)
        Me.GroupBox10.TabIndex = 0
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Number of Items"
        '
        'txtItems
        '
        Me.txtItems.Location = New System.Drawing.Point(10, 20)
        Me.txtItems.MaxLength = 32767
        Me.txtItems.Name = "txtItems"
        Me.txtItems.Size = New System.Drawing.Size(100, 21)
        Me.txtItems.TabIndex = 0
        Me.txtItems.Text = "1"
        Me.txtItems.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkPaypal)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(12, 351)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(257, 72)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PayPal"
        '
        'chkPaypal
        '
        Me.chkPaypal.AutoSize = True
        Me.chkPaypal.Checked = My.MySettings.Default.AuctionPayPal
        Me.chkPaypal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPaypal.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "AuctionPayPal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPaypal.Location = New System.Drawing.Point(12, 34)
        Me.chkPaypal.Name = "chkPaypal"
        Me.chkPaypal.Size = New System.Drawing.Size(188, 20)
        Me.chkPaypal.TabIndex = 0
        Me.chkPaypal.Text = "Add PayPal Fees to Listing"
        Me.chkPaypal.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox9)
        Me.GroupBox1.Controls.Add(Me.GroupBox8)
        Me.GroupBox1.Controls.Add(Me.GroupBox7)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(257, 131)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ebay Auction"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.txtBuyNow)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(135, 76)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(116, 49)
        Me.GroupBox9.TabIndex = 3
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Buy Now Price"
        '
        'txtBuyNow
        '
        Me.txtBuyNow.AllowDecimalSeparator = True
        Me.txtBuyNow.Location = New System.Drawing.Point(9, 19)
        Me.txtBuyNow.MaxLength = 32767
        Me.txtBuyNow.Name = "txtBuyNow"
        Me.txtBuyNow.Size = New System.Drawing.Size(100, 22)
        Me.txtBuyNow.TabIndex = 0
        Me.txtBuyNow.Text = ""
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.txtReserve)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(6, 76)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(116, 49)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Reserve Price"
        '
        'txtReserve
        '
        Me.txtReserve.AllowDecimalSeparator = True
        Me.txtReserve.Location = New System.Drawing.Point(10, 19)
        Me.txtReserve.MaxLength = 32767
        Me.txtReserve.Name = "txtReserve"
        Me.txtReserve.Size = New System.Drawing.Size(100, 22)
        Me.txtReserve.TabIndex = 0
        Me.txtReserve.Text = ""
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.txtSell)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(135, 19)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(116, 49)
        Me.GroupBox7.TabIndex = 1
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Selling Price"
        '
        'txtSell
        '
        Me.txtSell.AllowDecimalSeparator = True
        Me.txtSell.Location = New System.Drawing.Point(9, 21)
        Me.txtSell.MaxLength = 32767
        Me.txtSell.Name = "txtSell"
        Me.txtSell.Size = New System.Drawing.Size(100, 22)
        Me.txtSell.TabIndex = 0
        Me.txtSell.Text = ""
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtList)
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(116, 49)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "List Price"
        '
        'txtList
        '
        Me.txtList.AllowDecimalSeparator = True
        Me.txtList.Location = New System.Drawing.Point(6, 21)
        Me.txtList.MaxLength = 32767
        Me.txtList.Name = "txtList"
        Me.txtList.Size = New System.Drawing.Size(100, 22)
        Me.txtList.TabIndex = 0
        Me.txtList.Text = ""
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.txtPics2)
        Me.GroupBox32.Controls.Add(Me.chkPicpack3)
        Me.GroupBox32.Controls.Add(Me.chkSupersize2)
        Me.GroupBox32.Controls.Add(Me.Label2)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(12, 222)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(257, 82)
        Me.GroupBox32.TabIndex = 3
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Pictures"
        '
        'txtPics2
        '
        Me.txtPics2.Location = New System.Drawing.Point(12, 45)
        Me.txtPics2.MaxLength = 32767
        Me.txtPics2.Name = "txtPics2"
        Me.txtPics2.Size = New System.Drawing.Size(100, 22)
        Me.txtPics2.TabIndex = 0
        Me.txtPics2.Text = "1"
        Me.txtPics2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chkPicpack3
        '
        Me.chkPicpack3.AutoSize = True
        Me.chkPicpack3.Checked = My.MySettings.Default.StorePicPack
        Me.chkPicpack3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StorePicPack", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPicpack3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPicpack3.Location = New System.Drawing.Point(135, 50)
        Me.chkPicpack3.Name = "chkPicpack3"
        Me.chkPicpack3.Size = New System.Drawing.Size(119, 19)
        Me.chkPicpack3.TabIndex = 2
        Me.chkPicpack3.Text = "Picture Pack (12)"
        Me.chkPicpack3.UseVisualStyleBackColor = True
        '
        'chkSupersize2
        '
        Me.chkSupersize2.AutoSize = True
        Me.chkSupersize2.Checked = My.MySettings.Default.StoreSupersize
        Me.chkSupersize2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StoreSupersize", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkSupersize2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSupersize2.Location = New System.Drawing.Point(135, 21)
        Me.chkSupersize2.Name = "chkSupersize2"
        Me.chkSupersize2.Size = New System.Drawing.Size(81, 19)
        Me.chkSupersize2.TabIndex = 1
        Me.chkSupersize2.Text = "Supersize"
        Me.chkSupersize2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Number of Pictures"
        '
        'GBStoreOptions
        '
        Me.GBStoreOptions.Controls.Add(Me.Button1)
        Me.GBStoreOptions.Controls.Add(Me.chkBorder2)
        Me.GBStoreOptions.Controls.Add(Me.chkFeaturedplus2)
        Me.GBStoreOptions.Controls.Add(Me.chkHighlight2)
        Me.GBStoreOptions.Controls.Add(Me.chkBold2)
        Me.GBStoreOptions.Controls.Add(Me.chkSubtitle2)
        Me.GBStoreOptions.Controls.Add(Me.chkListDesigner2)
        Me.GBStoreOptions.Controls.Add(Me.chkGallery2)
        Me.GBStoreOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBStoreOptions.Location = New System.Drawing.Point(286, 7)
        Me.GBStoreOptions.Name = "GBStoreOptions"
        Me.GBStoreOptions.Size = New System.Drawing.Size(163, 209)
        Me.GBStoreOptions.TabIndex = 2
        Me.GBStoreOptions.TabStop = False
        Me.GBStoreOptions.Text = "Listing Upgrades"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(123, 180)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(34, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "R"
        Me.BalloonToolTip1.SetToolTip(Me.Button1, "Uncheck All Listing Options")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'chkBorder2
        '
        Me.chkBorder2.AutoSize = True
        Me.chkBorder2.Checked = My.MySettings.Default.StoreBorder
        Me.chkBorder2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StoreBorder", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkBorder2.Location = New System.Drawing.Point(11, 187)
        Me.chkBorder2.Name = "chkBorder2"
        Me.chkBorder2.Size = New System.Drawing.Size(68, 20)
        Me.chkBorder2.TabIndex = 6
        Me.chkBorder2.Text = "Border"
        Me.chkBorder2.UseVisualStyleBackColor = True
        '
        'chkFeaturedplus2
        '
        Me.chkFeaturedplus2.AutoSize = True
        Me.chkFeaturedplus2.Checked = My.MySettings.Default.StoreFeatured
        Me.chkFeaturedplus2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StoreFeatured", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkFeaturedplus2.Location = New System.Drawing.Point(11, 159)
        Me.chkFeaturedplus2.Name = "chkFeaturedplus2"
        Me.chkFeaturedplus2.Size = New System.Drawing.Size(110, 20)
        Me.chkFeaturedplus2.TabIndex = 5
        Me.chkFeaturedplus2.Text = "Featured Plus"
        Me.chkFeaturedplus2.UseVisualStyleBackColor = True
        '
        'chkHighlight2
        '
        Me.chkHighlight2.AutoSize = True
        Me.chkHighlight2.Checked = My.MySettings.Default.StoreHighlight
        Me.chkHighlight2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StoreHighlight", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkHighlight2.Location = New System.Drawing.Point(11, 131)
        Me.chkHighlight2.Name = "chkHighlight2"
        Me.chkHighlight2.Size = New System.Drawing.Size(79, 20)
        Me.chkHighlight2.TabIndex = 4
        Me.chkHighlight2.Text = "Highlight"
        Me.chkHighlight2.UseVisualStyleBackColor = True
        '
        'chkBold2
        '
        Me.chkBold2.AutoSize = True
        Me.chkBold2.Checked = My.MySettings.Default.StoreBold
        Me.chkBold2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StoreBold", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkBold2.Location = New System.Drawing.Point(11, 103)
        Me.chkBold2.Name = "chkBold2"
        Me.chkBold2.Size = New System.Drawing.Size(55, 20)
        Me.chkBold2.TabIndex = 3
        Me.chkBold2.Text = "Bold"
        Me.chkBold2.UseVisualStyleBackColor = True
        '
        'chkSubtitle2
        '
        Me.chkSubtitle2.AutoSize = True
        Me.chkSubtitle2.Checked = My.MySettings.Default.StoreSubtitle
        Me.chkSubtitle2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StoreSubtitle", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkSubtitle2.Location = New System.Drawing.Point(11, 75)
        Me.chkSubtitle2.Name = "chkSubtitle2"
        Me.chkSubtitle2.Size = New System.Drawing.Size(71, 20)
        Me.chkSubtitle2.TabIndex = 2
        Me.chkSubtitle2.Text = "Subtitle"
        Me.chkSubtitle2.UseVisualStyleBackColor = True
        '
        'chkListDesigner2
        '
        Me.chkListDesigner2.AutoSize = True
        Me.chkListDesigner2.Checked = My.MySettings.Default.StoreListingDesigner
        Me.chkListDesigner2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StoreListingDesigner", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkListDesigner2.Location = New System.Drawing.Point(11, 47)
        Me.chkListDesigner2.Name = "chkListDesigner2"
        Me.chkListDesigner2.Size = New System.Drawing.Size(123, 20)
        Me.chkListDesigner2.TabIndex = 1
        Me.chkListDesigner2.Text = "Listing Designer"
        Me.chkListDesigner2.UseVisualStyleBackColor = True
        '
        'chkGallery2
        '
        Me.chkGallery2.AutoSize = True
        Me.chkGallery2.Checked = My.MySettings.Default.StoreGallery
        Me.chkGallery2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StoreGallery", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkGallery2.Location = New System.Drawing.Point(11, 19)
        Me.chkGallery2.Name = "chkGallery2"
        Me.chkGallery2.Size = New System.Drawing.Size(70, 20)
        Me.chkGallery2.TabIndex = 0
        Me.chkGallery2.Text = "Gallery"
        Me.chkGallery2.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.ComboBox1)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(136, 12)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(105, 49)
        Me.GroupBox25.TabIndex = 0
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Duration"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"30 Days", "60 Days", "90 Days", "120 Days"})
        Me.ComboBox1.Location = New System.Drawing.Point(7, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(93, 24)
        Me.ComboBox1.TabIndex = 0
        Me.ComboBox1.Text = "30 Days"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.chkPaypal2)
        Me.GroupBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox23.Location = New System.Drawing.Point(275, 222)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(174, 82)
        Me.GroupBox23.TabIndex = 4
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "PayPal"
        '
        'chkPaypal2
        '
        Me.chkPaypal2.AutoSize = True
        Me.chkPaypal2.Checked = My.MySettings.Default.StorePayPal
        Me.chkPaypal2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPaypal2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StorePayPal", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkPaypal2.Location = New System.Drawing.Point(12, 31)
        Me.chkPaypal2.Name = "chkPaypal2"
        Me.chkPaypal2.Size = New System.Drawing.Size(133, 20)
        Me.chkPaypal2.TabIndex = 0
        Me.chkPaypal2.Text = "Add PayPal Fees"
        Me.chkPaypal2.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.GroupBox22)
        Me.GroupBox21.Controls.Add(Me.GroupBox25)
        Me.GroupBox21.Location = New System.Drawing.Point(12, 144)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(257, 72)
        Me.GroupBox21.TabIndex = 1
        Me.GroupBox21.TabStop = False
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.txtShip2)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(105, 49)
        Me.GroupBox22.TabIndex = 3
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Shipping Fee"
        '
        'txtShip2
        '
        Me.txtShip2.AllowDecimalSeparator = True
        Me.txtShip2.Location = New System.Drawing.Point(15, 19)
        Me.txtShip2.MaxLength = 32767
        Me.txtShip2.Name = "txtShip2"
        Me.txtShip2.Size = New System.Drawing.Size(74, 22)
        Me.txtShip2.TabIndex = 0
        Me.txtShip2.Text = ""
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.chkCredit)
        Me.GroupBox16.Controls.Add(Me.GroupBox18)
        Me.GroupBox16.Controls.Add(Me.GroupBox17)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(257, 131)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Ebay Store"
        '
        'chkCredit
        '
        Me.chkCredit.AutoSize = True
        Me.chkCredit.Checked = My.MySettings.Default.StoreReferral
        Me.chkCredit.DataBindings.Add(New System.Windows.Forms.Binding("Checked", My.MySettings.Default, "StoreReferral", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.chkCredit.Location = New System.Drawing.Point(40, 91)
        Me.chkCredit.Name = "chkCredit"
        Me.chkCredit.Size = New System.Drawing.Size(176, 20)
        Me.chkCredit.TabIndex = 0
        Me.chkCredit.Text = "Use Store Referral Credit"
        Me.chkCredit.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.txtSell2)
        Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox18.Location = New System.Drawing.Point(135, 19)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(116, 49)
        Me.GroupBox18.TabIndex = 1
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Selling Price"
        '
        'txtSell2
        '
        Me.txtSell2.AllowDecimalSeparator = True
        Me.txtSell2.Location = New System.Drawing.Point(9, 21)
        Me.txtSell2.MaxLength = 32767
        Me.txtSell2.Name = "txtSell2"
        Me.txtSell2.Size = New System.Drawing.Size(100, 22)
        Me.txtSell2.TabIndex = 0
        Me.txtSell2.Text = ""
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.txtList2)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(116, 49)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "List Price"
        '
        'txtList2
        '
        Me.txtList2.AllowDecimalSeparator = True
        Me.txtList2.Location = New System.Drawing.Point(8, 21)
        Me.txtList2.MaxLength = 32767
        Me.txtList2.Name = "txtList2"
        Me.txtList2.Size = New System.Drawing.Size(100, 22)
        Me.txtList2.TabIndex = 0
        Me.txtList2.Text = ""
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox21)
        Me.Panel1.Controls.Add(Me.GroupBox16)
        Me.Panel1.Controls.Add(Me.GroupBox32)
        Me.Panel1.Controls.Add(Me.GroupBox23)
        Me.Panel1.Controls.Add(Me.GBStoreOptions)
        Me.Panel1.Location = New System.Drawing.Point(0, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(463, 408)
        Me.Panel1.TabIndex = 5
        Me.Panel1.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GroupBox19)
        Me.GroupBox4.Controls.Add(Me.btnExit)
        Me.GroupBox4.Location = New System.Drawing.Point(523, 259)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(119, 164)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.btnReset)
        Me.GroupBox19.Controls.Add(Me.btnCalc)
        Me.GroupBox19.Location = New System.Drawing.Point(10, 9)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(98, 77)
        Me.GroupBox19.TabIndex = 11
        Me.GroupBox19.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 438)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(711, 25)
        Me.ToolStrip1.TabIndex = 11
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.money_bag
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.ToolTipText = "Auction Calculator"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.home
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.ToolTipText = "Store Calculator"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(711, 463)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GBAuctionOptions)
        Me.Controls.Add(Me.GroupBox31)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ebay and PayPal Fee Calculator v2.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GBAuctionOptions.ResumeLayout(False)
        Me.GBAuctionOptions.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GBStoreOptions.ResumeLayout(False)
        Me.GBStoreOptions.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GBAuctionOptions As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkPaypal As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTotalfee As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents txtPaypalfee As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFinalfee As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents txtListfee As System.Windows.Forms.TextBox
    Friend WithEvents chk10Day As System.Windows.Forms.CheckBox
    Friend WithEvents chkScheduled As System.Windows.Forms.CheckBox
    Friend WithEvents chkBold As System.Windows.Forms.CheckBox
    Friend WithEvents chkSubtitle As System.Windows.Forms.CheckBox
    Friend WithEvents chkListdesigner As System.Windows.Forms.CheckBox
    Friend WithEvents chkGallery As System.Windows.Forms.CheckBox
    Friend WithEvents chkValuePack As System.Windows.Forms.CheckBox
    Friend WithEvents chkGift As System.Windows.Forms.CheckBox
    Friend WithEvents chkBorder As System.Windows.Forms.CheckBox
    Friend WithEvents chkHomefeatured As System.Windows.Forms.CheckBox
    Friend WithEvents chkGalleryfeatured As System.Windows.Forms.CheckBox
    Friend WithEvents chkFeaturedplus As System.Windows.Forms.CheckBox
    Friend WithEvents chkHighlight As System.Windows.Forms.CheckBox
    Friend WithEvents chkPropack As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GBStoreOptions As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents chkPaypal2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBorder2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkFeaturedplus2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkHighlight2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkBold2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSubtitle2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkListDesigner2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkGallery2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents chkPicpack2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkPicpack As System.Windows.Forms.CheckBox
    Friend WithEvents chkSupersize As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents chkPicpack3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSupersize2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkCredit As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents AuctionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtList As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtPics As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtShip As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtItems As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtBuyNow As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtReserve As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtSell As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtShip2 As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtSell2 As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtList2 As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents txtPics2 As QSS.Components.Windows.Forms.NumberBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents BalloonToolTip1 As QSS.Components.Windows.Forms.BalloonToolTip
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmailSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

End Class
