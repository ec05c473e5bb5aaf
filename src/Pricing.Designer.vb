<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Pricing
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pricing))
        Me.Easy_Gamer_Utility_Title_Label = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Pro_Lifetime_Price_Label = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Pro_Yearly_Price_Label = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Pro_Monthly_Price_Label = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Pro_Features_List_Label = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Buy_Now_Button = New System.Windows.Forms.Button()
        Me.Close_Pricing_Form_Label = New System.Windows.Forms.Label()
        Me.TabControl_Panel = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Pro_Lifetime_Price_Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Pro_Yearly_Price_Label2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Pro_Monthly_Price_Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Buy_Now_Button2 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Not_Now_Button = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Pro_Lifetime_Price_Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Pro_Yearly_Price_Label3 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Pro_Monthly_Price_Label3 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Buy_Now_Button3 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabControl_Panel.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Easy_Gamer_Utility_Title_Label
        '
        Me.Easy_Gamer_Utility_Title_Label.AutoSize = True
        Me.Easy_Gamer_Utility_Title_Label.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Easy_Gamer_Utility_Title_Label.Location = New System.Drawing.Point(1323, 652)
        Me.Easy_Gamer_Utility_Title_Label.Name = "Easy_Gamer_Utility_Title_Label"
        Me.Easy_Gamer_Utility_Title_Label.Size = New System.Drawing.Size(137, 21)
        Me.Easy_Gamer_Utility_Title_Label.TabIndex = 0
        Me.Easy_Gamer_Utility_Title_Label.Text = "Easy Gamer Utility"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(40, 187)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(676, 10)
        Me.Panel1.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(40, 196)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(676, 56)
        Me.Panel2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(35, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 17)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Lifetime"
        '
        'Pro_Lifetime_Price_Label
        '
        Me.Pro_Lifetime_Price_Label.AutoSize = True
        Me.Pro_Lifetime_Price_Label.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Lifetime_Price_Label.ForeColor = System.Drawing.Color.Gold
        Me.Pro_Lifetime_Price_Label.Location = New System.Drawing.Point(91, 56)
        Me.Pro_Lifetime_Price_Label.Name = "Pro_Lifetime_Price_Label"
        Me.Pro_Lifetime_Price_Label.Size = New System.Drawing.Size(107, 37)
        Me.Pro_Lifetime_Price_Label.TabIndex = 1
        Me.Pro_Lifetime_Price_Label.Text = "XXXXX"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(40, 251)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(676, 56)
        Me.Panel3.TabIndex = 3
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(35, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 17)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "1 Year Subscription"
        '
        'Pro_Yearly_Price_Label
        '
        Me.Pro_Yearly_Price_Label.AutoSize = True
        Me.Pro_Yearly_Price_Label.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Pro_Yearly_Price_Label.ForeColor = System.Drawing.Color.Gold
        Me.Pro_Yearly_Price_Label.Location = New System.Drawing.Point(102, 62)
        Me.Pro_Yearly_Price_Label.Name = "Pro_Yearly_Price_Label"
        Me.Pro_Yearly_Price_Label.Size = New System.Drawing.Size(55, 30)
        Me.Pro_Yearly_Price_Label.TabIndex = 2
        Me.Pro_Yearly_Price_Label.Text = "XXX"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Pro_Monthly_Price_Label)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Location = New System.Drawing.Point(40, 306)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(676, 56)
        Me.Panel4.TabIndex = 3
        '
        'Pro_Monthly_Price_Label
        '
        Me.Pro_Monthly_Price_Label.AutoSize = True
        Me.Pro_Monthly_Price_Label.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Monthly_Price_Label.ForeColor = System.Drawing.Color.White
        Me.Pro_Monthly_Price_Label.Location = New System.Drawing.Point(550, 22)
        Me.Pro_Monthly_Price_Label.Name = "Pro_Monthly_Price_Label"
        Me.Pro_Monthly_Price_Label.Size = New System.Drawing.Size(32, 17)
        Me.Pro_Monthly_Price_Label.TabIndex = 3
        Me.Pro_Monthly_Price_Label.Text = "XXX"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(35, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(141, 17)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Monthly Subscription"
        '
        'Pro_Features_List_Label
        '
        Me.Pro_Features_List_Label.AutoSize = True
        Me.Pro_Features_List_Label.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Features_List_Label.ForeColor = System.Drawing.Color.White
        Me.Pro_Features_List_Label.Location = New System.Drawing.Point(49, 75)
        Me.Pro_Features_List_Label.Name = "Pro_Features_List_Label"
        Me.Pro_Features_List_Label.Size = New System.Drawing.Size(358, 102)
        Me.Pro_Features_List_Label.TabIndex = 4
        Me.Pro_Features_List_Label.Text = resources.GetString("Pro_Features_List_Label.Text")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(217, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(329, 30)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Enhance Your Gaming Experience!"
        '
        'Buy_Now_Button
        '
        Me.Buy_Now_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buy_Now_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buy_Now_Button.Location = New System.Drawing.Point(290, 387)
        Me.Buy_Now_Button.Name = "Buy_Now_Button"
        Me.Buy_Now_Button.Size = New System.Drawing.Size(188, 44)
        Me.Buy_Now_Button.TabIndex = 6
        Me.Buy_Now_Button.Text = "BUY NOW"
        Me.Buy_Now_Button.UseVisualStyleBackColor = True
        '
        'Close_Pricing_Form_Label
        '
        Me.Close_Pricing_Form_Label.AutoSize = True
        Me.Close_Pricing_Form_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Pricing_Form_Label.ForeColor = System.Drawing.Color.White
        Me.Close_Pricing_Form_Label.Location = New System.Drawing.Point(767, 14)
        Me.Close_Pricing_Form_Label.Name = "Close_Pricing_Form_Label"
        Me.Close_Pricing_Form_Label.Size = New System.Drawing.Size(24, 24)
        Me.Close_Pricing_Form_Label.TabIndex = 7
        Me.Close_Pricing_Form_Label.Text = "X"
        '
        'TabControl_Panel
        '
        Me.TabControl_Panel.Controls.Add(Me.TabControl1)
        Me.TabControl_Panel.Location = New System.Drawing.Point(1200, 134)
        Me.TabControl_Panel.Name = "TabControl_Panel"
        Me.TabControl_Panel.Size = New System.Drawing.Size(749, 453)
        Me.TabControl_Panel.TabIndex = 8
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(-9, -8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(764, 469)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Pro_Features_List_Label)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Buy_Now_Button)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.Panel4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(756, 443)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(127, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(498, 30)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "To use all features upgrade to Easy Gamer Utility Pro"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPage2.Controls.Add(Me.Panel6)
        Me.TabPage2.Controls.Add(Me.Panel7)
        Me.TabPage2.Controls.Add(Me.Panel8)
        Me.TabPage2.Controls.Add(Me.Panel9)
        Me.TabPage2.Controls.Add(Me.Buy_Now_Button2)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(756, 443)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(41, 148)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(676, 10)
        Me.Panel6.TabIndex = 9
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.Pro_Lifetime_Price_Label2)
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Location = New System.Drawing.Point(41, 157)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(676, 56)
        Me.Panel7.TabIndex = 10
        '
        'Pro_Lifetime_Price_Label2
        '
        Me.Pro_Lifetime_Price_Label2.AutoSize = True
        Me.Pro_Lifetime_Price_Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Lifetime_Price_Label2.ForeColor = System.Drawing.Color.White
        Me.Pro_Lifetime_Price_Label2.Location = New System.Drawing.Point(550, 21)
        Me.Pro_Lifetime_Price_Label2.Name = "Pro_Lifetime_Price_Label2"
        Me.Pro_Lifetime_Price_Label2.Size = New System.Drawing.Size(32, 17)
        Me.Pro_Lifetime_Price_Label2.TabIndex = 1
        Me.Pro_Lifetime_Price_Label2.Text = "XXX"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(35, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 17)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Lifetime"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Pro_Yearly_Price_Label2)
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Location = New System.Drawing.Point(41, 212)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(676, 56)
        Me.Panel8.TabIndex = 11
        '
        'Pro_Yearly_Price_Label2
        '
        Me.Pro_Yearly_Price_Label2.AutoSize = True
        Me.Pro_Yearly_Price_Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Yearly_Price_Label2.ForeColor = System.Drawing.Color.White
        Me.Pro_Yearly_Price_Label2.Location = New System.Drawing.Point(550, 19)
        Me.Pro_Yearly_Price_Label2.Name = "Pro_Yearly_Price_Label2"
        Me.Pro_Yearly_Price_Label2.Size = New System.Drawing.Size(32, 17)
        Me.Pro_Yearly_Price_Label2.TabIndex = 2
        Me.Pro_Yearly_Price_Label2.Text = "XXX"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(35, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 17)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "1 Year Subscription"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.Pro_Monthly_Price_Label2)
        Me.Panel9.Controls.Add(Me.Label12)
        Me.Panel9.Location = New System.Drawing.Point(41, 267)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(676, 56)
        Me.Panel9.TabIndex = 12
        '
        'Pro_Monthly_Price_Label2
        '
        Me.Pro_Monthly_Price_Label2.AutoSize = True
        Me.Pro_Monthly_Price_Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Monthly_Price_Label2.ForeColor = System.Drawing.Color.White
        Me.Pro_Monthly_Price_Label2.Location = New System.Drawing.Point(550, 22)
        Me.Pro_Monthly_Price_Label2.Name = "Pro_Monthly_Price_Label2"
        Me.Pro_Monthly_Price_Label2.Size = New System.Drawing.Size(32, 17)
        Me.Pro_Monthly_Price_Label2.TabIndex = 3
        Me.Pro_Monthly_Price_Label2.Text = "XXX"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(35, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(141, 17)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "Monthly Subscription"
        '
        'Buy_Now_Button2
        '
        Me.Buy_Now_Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buy_Now_Button2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buy_Now_Button2.Location = New System.Drawing.Point(297, 376)
        Me.Buy_Now_Button2.Name = "Buy_Now_Button2"
        Me.Buy_Now_Button2.Size = New System.Drawing.Size(188, 44)
        Me.Buy_Now_Button2.TabIndex = 8
        Me.Buy_Now_Button2.Text = "UPGRADE NOW"
        Me.Buy_Now_Button2.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(148, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(437, 30)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Upgrade to PRO to unlock unlimited attempts"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(80, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(582, 37)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Oh No! You have used all of your FREE attempts"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ControlDark
        Me.TabPage3.Controls.Add(Me.Not_Now_Button)
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Controls.Add(Me.Panel10)
        Me.TabPage3.Controls.Add(Me.Panel11)
        Me.TabPage3.Controls.Add(Me.Panel12)
        Me.TabPage3.Controls.Add(Me.Buy_Now_Button3)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(756, 443)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        '
        'Not_Now_Button
        '
        Me.Not_Now_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Not_Now_Button.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Not_Now_Button.Location = New System.Drawing.Point(194, 371)
        Me.Not_Now_Button.Name = "Not_Now_Button"
        Me.Not_Now_Button.Size = New System.Drawing.Size(188, 44)
        Me.Not_Now_Button.TabIndex = 20
        Me.Not_Now_Button.Text = "NOT NOW"
        Me.Not_Now_Button.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(40, 143)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(676, 10)
        Me.Panel5.TabIndex = 16
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Pro_Lifetime_Price_Label3)
        Me.Panel10.Controls.Add(Me.Label11)
        Me.Panel10.Location = New System.Drawing.Point(40, 152)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(676, 56)
        Me.Panel10.TabIndex = 17
        '
        'Pro_Lifetime_Price_Label3
        '
        Me.Pro_Lifetime_Price_Label3.AutoSize = True
        Me.Pro_Lifetime_Price_Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Lifetime_Price_Label3.ForeColor = System.Drawing.Color.White
        Me.Pro_Lifetime_Price_Label3.Location = New System.Drawing.Point(550, 21)
        Me.Pro_Lifetime_Price_Label3.Name = "Pro_Lifetime_Price_Label3"
        Me.Pro_Lifetime_Price_Label3.Size = New System.Drawing.Size(32, 17)
        Me.Pro_Lifetime_Price_Label3.TabIndex = 1
        Me.Pro_Lifetime_Price_Label3.Text = "XXX"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(35, 21)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 17)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Lifetime"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Pro_Yearly_Price_Label3)
        Me.Panel11.Controls.Add(Me.Label14)
        Me.Panel11.Location = New System.Drawing.Point(40, 207)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(676, 56)
        Me.Panel11.TabIndex = 18
        '
        'Pro_Yearly_Price_Label3
        '
        Me.Pro_Yearly_Price_Label3.AutoSize = True
        Me.Pro_Yearly_Price_Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Yearly_Price_Label3.ForeColor = System.Drawing.Color.White
        Me.Pro_Yearly_Price_Label3.Location = New System.Drawing.Point(550, 19)
        Me.Pro_Yearly_Price_Label3.Name = "Pro_Yearly_Price_Label3"
        Me.Pro_Yearly_Price_Label3.Size = New System.Drawing.Size(32, 17)
        Me.Pro_Yearly_Price_Label3.TabIndex = 2
        Me.Pro_Yearly_Price_Label3.Text = "XXX"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(35, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(126, 17)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "1 Year Subscription"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Pro_Monthly_Price_Label3)
        Me.Panel12.Controls.Add(Me.Label16)
        Me.Panel12.Location = New System.Drawing.Point(40, 262)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(676, 56)
        Me.Panel12.TabIndex = 19
        '
        'Pro_Monthly_Price_Label3
        '
        Me.Pro_Monthly_Price_Label3.AutoSize = True
        Me.Pro_Monthly_Price_Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pro_Monthly_Price_Label3.ForeColor = System.Drawing.Color.White
        Me.Pro_Monthly_Price_Label3.Location = New System.Drawing.Point(550, 22)
        Me.Pro_Monthly_Price_Label3.Name = "Pro_Monthly_Price_Label3"
        Me.Pro_Monthly_Price_Label3.Size = New System.Drawing.Size(32, 17)
        Me.Pro_Monthly_Price_Label3.TabIndex = 3
        Me.Pro_Monthly_Price_Label3.Text = "XXX"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(35, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(141, 17)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Monthly Subscription"
        '
        'Buy_Now_Button3
        '
        Me.Buy_Now_Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Buy_Now_Button3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Buy_Now_Button3.Location = New System.Drawing.Point(388, 371)
        Me.Buy_Now_Button3.Name = "Buy_Now_Button3"
        Me.Buy_Now_Button3.Size = New System.Drawing.Size(188, 44)
        Me.Buy_Now_Button3.TabIndex = 15
        Me.Buy_Now_Button3.Text = "UPGRADE NOW"
        Me.Buy_Now_Button3.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(120, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(494, 74)
        Me.Label18.TabIndex = 13
        Me.Label18.Text = "Upgrade To Pro To Remove This Pop Up " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "And Unlock Loads Of Ot" &
    "her Features!"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI Semibold", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(1206, 775)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(396, 115)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Automatically prepare your PC before every game" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Close backgrou" &
    "nd apps and free memory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Launch games in High Priority mode" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Unlimit" &
    "ed deep game fixes" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Free future updates"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label25)
        Me.Panel13.Controls.Add(Me.Pro_Lifetime_Price_Label)
        Me.Panel13.Controls.Add(Me.Label17)
        Me.Panel13.Controls.Add(Me.Label13)
        Me.Panel13.Location = New System.Drawing.Point(1241, 921)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(300, 150)
        Me.Panel13.TabIndex = 10
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Gold
        Me.Label25.Location = New System.Drawing.Point(71, 106)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(27, 34)
        Me.Label25.TabIndex = 5
        Me.Label25.Text = "✔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "✔"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(98, 106)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(135, 34)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "All PRO features" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Free updates forever"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(-1, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(300, 30)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Lifetime PRO"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(1592, 957)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 17)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Pay once"
        Me.Label19.Visible = False
        '
        'Panel14
        '
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label28)
        Me.Panel14.Controls.Add(Me.Label26)
        Me.Panel14.Controls.Add(Me.Label27)
        Me.Panel14.Controls.Add(Me.Label20)
        Me.Panel14.Controls.Add(Me.Pro_Yearly_Price_Label)
        Me.Panel14.Location = New System.Drawing.Point(889, 166)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(300, 150)
        Me.Panel14.TabIndex = 11
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(-1, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(300, 30)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "1 Year PRO"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Gold
        Me.Label26.Location = New System.Drawing.Point(83, 106)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(27, 34)
        Me.Label26.TabIndex = 7
        Me.Label26.Text = "✔" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "✔"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(110, 106)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(115, 34)
        Me.Label27.TabIndex = 6
        Me.Label27.Text = "All PRO features" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Updates included"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(152, 72)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 17)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "/ year"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(1168, 686)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(446, 37)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "🚀 Unlock Easy Gamer Utility Pro"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI Semibold", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(1140, 730)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(503, 30)
        Me.Label23.TabIndex = 12
        Me.Label23.Text = "Automatically optimise your PC before every game"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gold
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(245, 442)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(312, 44)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "UNLOCK PRO FEATURES"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Gold
        Me.Label24.Location = New System.Drawing.Point(1308, 908)
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New System.Windows.Forms.Padding(2)
        Me.Label24.Size = New System.Drawing.Size(157, 27)
        Me.Label24.TabIndex = 5
        Me.Label24.Text = "⭐ MOST POPULAR"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI Semibold", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Gold
        Me.Label21.Location = New System.Drawing.Point(1181, 775)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 115)
        Me.Label21.TabIndex = 13
        Me.Label21.Text = "✓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "✓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "✓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "✓" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "✓"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(1209, 1142)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(365, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "One-time payment. No subscription. Instant activation after purchase."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.Easy_Gamer_Utility.My.Resources.Resources.egu_upgrade_image
        Me.PictureBox1.Location = New System.Drawing.Point(2, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(800, 519)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'Pricing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ClientSize = New System.Drawing.Size(805, 524)
        Me.ControlBox = False
        Me.Controls.Add(Me.Close_Pricing_Form_Label)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TabControl_Panel)
        Me.Controls.Add(Me.Easy_Gamer_Utility_Title_Label)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pricing"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabControl_Panel.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Easy_Gamer_Utility_Title_Label As Label
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Pro_Features_List_Label As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Pro_Lifetime_Price_Label As Label
    Friend WithEvents Pro_Yearly_Price_Label As Label
    Friend WithEvents Pro_Monthly_Price_Label As Label
    Friend WithEvents Buy_Now_Button As Button
    Friend WithEvents Close_Pricing_Form_Label As Label
    Friend WithEvents TabControl_Panel As Panel
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Pro_Lifetime_Price_Label2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Pro_Yearly_Price_Label2 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Pro_Monthly_Price_Label2 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Buy_Now_Button2 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel10 As Panel
    Friend WithEvents Pro_Lifetime_Price_Label3 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Panel11 As Panel
    Friend WithEvents Pro_Yearly_Price_Label3 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Panel12 As Panel
    Friend WithEvents Pro_Monthly_Price_Label3 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Buy_Now_Button3 As Button
    Friend WithEvents Label18 As Label
    Friend WithEvents Not_Now_Button As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Panel13 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Panel14 As Panel
    Friend WithEvents Label20 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Label24 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label15 As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
