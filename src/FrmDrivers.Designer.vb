<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmDrivers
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.label1 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lst = New System.Windows.Forms.ListBox()
        Me.lbfath = New System.Windows.Forms.Label()
        Me.lbname = New System.Windows.Forms.Label()
        Me.lbnational = New System.Windows.Forms.Label()
        Me.lbfathtitle = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbmob1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnn = New System.Windows.Forms.Panel()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.lbcarkind = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cmbmalekname = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txnotes = New System.Windows.Forms.TextBox()
        Me.cmb = New System.Windows.Forms.ComboBox()
        Me.newpic = New System.Windows.Forms.PictureBox()
        Me.txmob2 = New System.Windows.Forms.TextBox()
        Me.txident = New System.Windows.Forms.TextBox()
        Me.txlast = New System.Windows.Forms.TextBox()
        Me.txmob1 = New System.Windows.Forms.TextBox()
        Me.txnational = New System.Windows.Forms.TextBox()
        Me.txfath = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txname = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblastname = New System.Windows.Forms.Label()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbchoice = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbident = New System.Windows.Forms.Label()
        Me.lbmob2 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.lbimage = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.pic = New System.Windows.Forms.PictureBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.ملاحظات = New System.Windows.Forms.Label()
        Me.lbnotes = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.lbmalek = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LBCAR = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.pnn.SuspendLayout()
        CType(Me.newpic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.label1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1000, 26)
        Me.Panel1.TabIndex = 7
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.SteelBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(31, 3)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(21, 19)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "v"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'label1
        '
        Me.label1.Dock = System.Windows.Forms.DockStyle.Right
        Me.label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.label1.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.label1.Location = New System.Drawing.Point(686, 0)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(314, 26)
        Me.label1.TabIndex = 6
        Me.label1.Text = "Label1"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SteelBlue
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(4, 3)
        Me.Button3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(21, 19)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "X"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'lst
        '
        Me.lst.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lst.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.lst.FormattingEnabled = True
        Me.lst.ItemHeight = 19
        Me.lst.Location = New System.Drawing.Point(720, 34)
        Me.lst.Name = "lst"
        Me.lst.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lst.Size = New System.Drawing.Size(276, 498)
        Me.lst.TabIndex = 0
        '
        'lbfath
        '
        Me.lbfath.BackColor = System.Drawing.Color.White
        Me.lbfath.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbfath.ForeColor = System.Drawing.Color.Black
        Me.lbfath.Location = New System.Drawing.Point(420, 61)
        Me.lbfath.Name = "lbfath"
        Me.lbfath.Size = New System.Drawing.Size(199, 26)
        Me.lbfath.TabIndex = 9
        Me.lbfath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbname
        '
        Me.lbname.BackColor = System.Drawing.Color.White
        Me.lbname.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbname.ForeColor = System.Drawing.Color.Black
        Me.lbname.Location = New System.Drawing.Point(420, 30)
        Me.lbname.Name = "lbname"
        Me.lbname.Size = New System.Drawing.Size(199, 26)
        Me.lbname.TabIndex = 10
        Me.lbname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbnational
        '
        Me.lbnational.BackColor = System.Drawing.Color.White
        Me.lbnational.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbnational.ForeColor = System.Drawing.Color.Black
        Me.lbnational.Location = New System.Drawing.Point(420, 92)
        Me.lbnational.Name = "lbnational"
        Me.lbnational.Size = New System.Drawing.Size(199, 26)
        Me.lbnational.TabIndex = 11
        Me.lbnational.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbfathtitle
        '
        Me.lbfathtitle.BackColor = System.Drawing.Color.Silver
        Me.lbfathtitle.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbfathtitle.ForeColor = System.Drawing.Color.Black
        Me.lbfathtitle.Location = New System.Drawing.Point(622, 61)
        Me.lbfathtitle.Name = "lbfathtitle"
        Me.lbfathtitle.Size = New System.Drawing.Size(92, 26)
        Me.lbfathtitle.TabIndex = 12
        Me.lbfathtitle.Text = "اسم الأب"
        Me.lbfathtitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(622, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 26)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "الاسم"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(622, 92)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(92, 26)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "الرقم الوطني"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(622, 123)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(92, 26)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "رقم موبايل"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbmob1
        '
        Me.lbmob1.BackColor = System.Drawing.Color.White
        Me.lbmob1.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbmob1.ForeColor = System.Drawing.Color.Black
        Me.lbmob1.Location = New System.Drawing.Point(420, 123)
        Me.lbmob1.Name = "lbmob1"
        Me.lbmob1.Size = New System.Drawing.Size(199, 26)
        Me.lbmob1.TabIndex = 17
        Me.lbmob1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(6, 61)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 26)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "تعديل"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Red
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(9, 308)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 26)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "حذف"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.SteelBlue
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(6, 92)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 26)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "تعديل"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.SteelBlue
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(6, 123)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 26)
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "تعديل"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.SteelBlue
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(370, 308)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 26)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "جديد"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(420, 308)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(294, 26)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "اضف سائق جديد"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnn
        '
        Me.pnn.Controls.Add(Me.Button19)
        Me.pnn.Controls.Add(Me.Button18)
        Me.pnn.Controls.Add(Me.Button23)
        Me.pnn.Controls.Add(Me.lbcarkind)
        Me.pnn.Controls.Add(Me.Label19)
        Me.pnn.Controls.Add(Me.cmbmalekname)
        Me.pnn.Controls.Add(Me.Label11)
        Me.pnn.Controls.Add(Me.Label3)
        Me.pnn.Controls.Add(Me.txnotes)
        Me.pnn.Controls.Add(Me.cmb)
        Me.pnn.Controls.Add(Me.newpic)
        Me.pnn.Controls.Add(Me.txmob2)
        Me.pnn.Controls.Add(Me.txident)
        Me.pnn.Controls.Add(Me.txlast)
        Me.pnn.Controls.Add(Me.txmob1)
        Me.pnn.Controls.Add(Me.txnational)
        Me.pnn.Controls.Add(Me.txfath)
        Me.pnn.Controls.Add(Me.Label9)
        Me.pnn.Controls.Add(Me.Label10)
        Me.pnn.Controls.Add(Me.Label13)
        Me.pnn.Controls.Add(Me.Label22)
        Me.pnn.Controls.Add(Me.Label25)
        Me.pnn.Controls.Add(Me.Label26)
        Me.pnn.Controls.Add(Me.Label27)
        Me.pnn.Controls.Add(Me.Label28)
        Me.pnn.Controls.Add(Me.txname)
        Me.pnn.Controls.Add(Me.Button9)
        Me.pnn.Controls.Add(Me.Button8)
        Me.pnn.Controls.Add(Me.Label8)
        Me.pnn.Location = New System.Drawing.Point(1, 336)
        Me.pnn.Name = "pnn"
        Me.pnn.Size = New System.Drawing.Size(715, 211)
        Me.pnn.TabIndex = 24
        Me.pnn.Visible = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.SteelBlue
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(230, 58)
        Me.Button19.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(20, 24)
        Me.Button19.TabIndex = 11
        Me.Button19.Text = "+"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.Red
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(230, 122)
        Me.Button18.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(20, 24)
        Me.Button18.TabIndex = 12
        Me.Button18.Text = "---"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.SteelBlue
        Me.Button23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.White
        Me.Button23.Location = New System.Drawing.Point(597, 153)
        Me.Button23.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(19, 21)
        Me.Button23.TabIndex = 9
        Me.Button23.Text = "+"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'lbcarkind
        '
        Me.lbcarkind.BackColor = System.Drawing.Color.White
        Me.lbcarkind.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbcarkind.ForeColor = System.Drawing.Color.Black
        Me.lbcarkind.Location = New System.Drawing.Point(5, 151)
        Me.lbcarkind.Name = "lbcarkind"
        Me.lbcarkind.Size = New System.Drawing.Size(590, 25)
        Me.lbcarkind.TabIndex = 81
        Me.lbcarkind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Silver
        Me.Label19.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(620, 153)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(90, 21)
        Me.Label19.TabIndex = 80
        Me.Label19.Text = "السيارة"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbmalekname
        '
        Me.cmbmalekname.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbmalekname.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cmbmalekname.FormattingEnabled = True
        Me.cmbmalekname.Items.AddRange(New Object() {"سائق", "مالك"})
        Me.cmbmalekname.Location = New System.Drawing.Point(382, 100)
        Me.cmbmalekname.Name = "cmbmalekname"
        Me.cmbmalekname.Size = New System.Drawing.Size(234, 23)
        Me.cmbmalekname.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(618, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 21)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "المالك"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(620, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 21)
        Me.Label3.TabIndex = 78
        Me.Label3.Text = "ملاحظات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txnotes
        '
        Me.txnotes.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txnotes.Location = New System.Drawing.Point(209, 183)
        Me.txnotes.Name = "txnotes"
        Me.txnotes.Size = New System.Drawing.Size(407, 23)
        Me.txnotes.TabIndex = 10
        '
        'cmb
        '
        Me.cmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cmb.FormattingEnabled = True
        Me.cmb.Items.AddRange(New Object() {"سائق", "مالك"})
        Me.cmb.Location = New System.Drawing.Point(382, 124)
        Me.cmb.Name = "cmb"
        Me.cmb.Size = New System.Drawing.Size(233, 23)
        Me.cmb.TabIndex = 8
        '
        'newpic
        '
        Me.newpic.Image = My.Resources.Resources.ide
        Me.newpic.Location = New System.Drawing.Point(6, 54)
        Me.newpic.Name = "newpic"
        Me.newpic.Size = New System.Drawing.Size(218, 95)
        Me.newpic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.newpic.TabIndex = 74
        Me.newpic.TabStop = False
        '
        'txmob2
        '
        Me.txmob2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txmob2.Location = New System.Drawing.Point(382, 77)
        Me.txmob2.Name = "txmob2"
        Me.txmob2.Size = New System.Drawing.Size(234, 23)
        Me.txmob2.TabIndex = 6
        '
        'txident
        '
        Me.txident.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txident.Location = New System.Drawing.Point(4, 28)
        Me.txident.Name = "txident"
        Me.txident.Size = New System.Drawing.Size(234, 23)
        Me.txident.TabIndex = 4
        '
        'txlast
        '
        Me.txlast.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txlast.Location = New System.Drawing.Point(4, 4)
        Me.txlast.Name = "txlast"
        Me.txlast.Size = New System.Drawing.Size(147, 23)
        Me.txlast.TabIndex = 2
        '
        'txmob1
        '
        Me.txmob1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txmob1.Location = New System.Drawing.Point(382, 53)
        Me.txmob1.Name = "txmob1"
        Me.txmob1.Size = New System.Drawing.Size(234, 23)
        Me.txmob1.TabIndex = 5
        '
        'txnational
        '
        Me.txnational.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txnational.Location = New System.Drawing.Point(382, 29)
        Me.txnational.Name = "txnational"
        Me.txnational.Size = New System.Drawing.Size(234, 23)
        Me.txnational.TabIndex = 3
        '
        'txfath
        '
        Me.txfath.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txfath.Location = New System.Drawing.Point(243, 4)
        Me.txfath.Name = "txfath"
        Me.txfath.Size = New System.Drawing.Size(147, 23)
        Me.txfath.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(618, 78)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 21)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "رقم للتواصل"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(240, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 21)
        Me.Label10.TabIndex = 63
        Me.Label10.Text = "رقم الهوية"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(618, 125)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 21)
        Me.Label13.TabIndex = 61
        Me.Label13.Text = "سائق أم مالك"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Silver
        Me.Label22.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(153, 4)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 21)
        Me.Label22.TabIndex = 58
        Me.Label22.Text = "الكنية"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Silver
        Me.Label25.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(618, 53)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(92, 21)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = "رقم موبايل"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Silver
        Me.Label26.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(618, 30)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(92, 21)
        Me.Label26.TabIndex = 50
        Me.Label26.Text = "الرقم الوطني"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Silver
        Me.Label27.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(631, 4)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 21)
        Me.Label27.TabIndex = 49
        Me.Label27.Text = "الاسم"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Silver
        Me.Label28.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(391, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(79, 21)
        Me.Label28.TabIndex = 48
        Me.Label28.Text = "اسم الأب"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txname
        '
        Me.txname.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txname.Location = New System.Drawing.Point(482, 4)
        Me.txname.Name = "txname"
        Me.txname.Size = New System.Drawing.Size(147, 23)
        Me.txname.TabIndex = 0
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.SteelBlue
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(9, 184)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(77, 24)
        Me.Button9.TabIndex = 14
        Me.Button9.Text = "الغاء"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.SteelBlue
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(104, 184)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(77, 24)
        Me.Button8.TabIndex = 13
        Me.Button8.Text = "حفظ"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(224, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 92)
        Me.Label8.TabIndex = 75
        Me.Label8.Text = "صورة الهوية"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(606, 216)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(108, 88)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "صورة الهوية"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.SteelBlue
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(6, 30)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(48, 26)
        Me.Button12.TabIndex = 5
        Me.Button12.Text = "تعديل"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(58, 308)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(294, 26)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "حذف السائق الحالي"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Silver
        Me.Label16.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(272, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(92, 26)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "الكنية"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblastname
        '
        Me.lblastname.BackColor = System.Drawing.Color.White
        Me.lblastname.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lblastname.ForeColor = System.Drawing.Color.Black
        Me.lblastname.Location = New System.Drawing.Point(56, 30)
        Me.lblastname.Name = "lblastname"
        Me.lblastname.Size = New System.Drawing.Size(215, 26)
        Me.lblastname.TabIndex = 33
        Me.lblastname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.SteelBlue
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ForeColor = System.Drawing.Color.White
        Me.Button13.Location = New System.Drawing.Point(371, 30)
        Me.Button13.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(48, 26)
        Me.Button13.TabIndex = 1
        Me.Button13.Text = "تعديل"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(272, 61)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 26)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "سائق أم مالك"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbchoice
        '
        Me.lbchoice.BackColor = System.Drawing.Color.White
        Me.lbchoice.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbchoice.ForeColor = System.Drawing.Color.Black
        Me.lbchoice.Location = New System.Drawing.Point(56, 61)
        Me.lbchoice.Name = "lbchoice"
        Me.lbchoice.Size = New System.Drawing.Size(215, 26)
        Me.lbchoice.TabIndex = 36
        Me.lbchoice.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Silver
        Me.Label18.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(272, 92)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(92, 26)
        Me.Label18.TabIndex = 39
        Me.Label18.Text = "رقم الهوية"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbident
        '
        Me.lbident.BackColor = System.Drawing.Color.White
        Me.lbident.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbident.ForeColor = System.Drawing.Color.Black
        Me.lbident.Location = New System.Drawing.Point(56, 92)
        Me.lbident.Name = "lbident"
        Me.lbident.Size = New System.Drawing.Size(215, 26)
        Me.lbident.TabIndex = 38
        Me.lbident.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbmob2
        '
        Me.lbmob2.BackColor = System.Drawing.Color.White
        Me.lbmob2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbmob2.ForeColor = System.Drawing.Color.Black
        Me.lbmob2.Location = New System.Drawing.Point(56, 123)
        Me.lbmob2.Name = "lbmob2"
        Me.lbmob2.Size = New System.Drawing.Size(215, 26)
        Me.lbmob2.TabIndex = 41
        Me.lbmob2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Silver
        Me.Label21.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(272, 123)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(92, 26)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "رقم للتواصل"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.SteelBlue
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ForeColor = System.Drawing.Color.White
        Me.Button14.Location = New System.Drawing.Point(371, 61)
        Me.Button14.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(48, 26)
        Me.Button14.TabIndex = 2
        Me.Button14.Text = "تعديل"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.SteelBlue
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ForeColor = System.Drawing.Color.White
        Me.Button15.Location = New System.Drawing.Point(371, 92)
        Me.Button15.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(48, 26)
        Me.Button15.TabIndex = 3
        Me.Button15.Text = "تعديل"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.SteelBlue
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ForeColor = System.Drawing.Color.White
        Me.Button16.Location = New System.Drawing.Point(371, 123)
        Me.Button16.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(48, 26)
        Me.Button16.TabIndex = 4
        Me.Button16.Text = "تعديل"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'lbimage
        '
        Me.lbimage.BackColor = System.Drawing.Color.White
        Me.lbimage.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbimage.ForeColor = System.Drawing.Color.Black
        Me.lbimage.Location = New System.Drawing.Point(237, 30)
        Me.lbimage.Name = "lbimage"
        Me.lbimage.Size = New System.Drawing.Size(356, 24)
        Me.lbimage.TabIndex = 45
        Me.lbimage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Silver
        Me.Panel2.Controls.Add(Me.Button17)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.lbimage)
        Me.Panel2.Controls.Add(Me.pic)
        Me.Panel2.Controls.Add(Me.Button10)
        Me.Panel2.Location = New System.Drawing.Point(6, 216)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(599, 88)
        Me.Panel2.TabIndex = 46
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.SteelBlue
        Me.Button17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.ForeColor = System.Drawing.Color.White
        Me.Button17.Location = New System.Drawing.Point(3, 8)
        Me.Button17.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(48, 27)
        Me.Button17.TabIndex = 10
        Me.Button17.Text = "تكبير"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.SteelBlue
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(3, 37)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(48, 27)
        Me.Button11.TabIndex = 11
        Me.Button11.Text = "تعديل"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'pic
        '
        Me.pic.Location = New System.Drawing.Point(52, 4)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(177, 77)
        Me.pic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic.TabIndex = 0
        Me.pic.TabStop = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Red
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(3, 67)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(48, 27)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "حذف"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'ofd
        '
        Me.ofd.Filter = "BMP FILES|*.bmp|JPEG FILES|*.jpg|PNG FILES|*.png|ALL FILES|*.*"
        '
        'ملاحظات
        '
        Me.ملاحظات.BackColor = System.Drawing.Color.Silver
        Me.ملاحظات.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.ملاحظات.ForeColor = System.Drawing.Color.Black
        Me.ملاحظات.Location = New System.Drawing.Point(622, 185)
        Me.ملاحظات.Name = "ملاحظات"
        Me.ملاحظات.Size = New System.Drawing.Size(92, 26)
        Me.ملاحظات.TabIndex = 47
        Me.ملاحظات.Text = "ملاحظات"
        Me.ملاحظات.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbnotes
        '
        Me.lbnotes.BackColor = System.Drawing.Color.White
        Me.lbnotes.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbnotes.ForeColor = System.Drawing.Color.Black
        Me.lbnotes.Location = New System.Drawing.Point(57, 185)
        Me.lbnotes.Name = "lbnotes"
        Me.lbnotes.Size = New System.Drawing.Size(563, 26)
        Me.lbnotes.TabIndex = 48
        Me.lbnotes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.SteelBlue
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.ForeColor = System.Drawing.Color.White
        Me.Button20.Location = New System.Drawing.Point(6, 184)
        Me.Button20.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(48, 26)
        Me.Button20.TabIndex = 9
        Me.Button20.Text = "تعديل"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'lbmalek
        '
        Me.lbmalek.BackColor = System.Drawing.Color.White
        Me.lbmalek.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbmalek.ForeColor = System.Drawing.Color.Black
        Me.lbmalek.Location = New System.Drawing.Point(419, 154)
        Me.lbmalek.Name = "lbmalek"
        Me.lbmalek.Size = New System.Drawing.Size(199, 26)
        Me.lbmalek.TabIndex = 50
        Me.lbmalek.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(622, 154)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(92, 26)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "المالك"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.SteelBlue
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.ForeColor = System.Drawing.Color.White
        Me.Button21.Location = New System.Drawing.Point(370, 153)
        Me.Button21.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(48, 26)
        Me.Button21.TabIndex = 51
        Me.Button21.Text = "تعديل"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Silver
        Me.Label17.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(273, 154)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(92, 26)
        Me.Label17.TabIndex = 52
        Me.Label17.Text = "السيارة"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LBCAR
        '
        Me.LBCAR.BackColor = System.Drawing.Color.White
        Me.LBCAR.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.LBCAR.ForeColor = System.Drawing.Color.Black
        Me.LBCAR.Location = New System.Drawing.Point(56, 152)
        Me.LBCAR.Name = "LBCAR"
        Me.LBCAR.Size = New System.Drawing.Size(215, 26)
        Me.LBCAR.TabIndex = 54
        Me.LBCAR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.SteelBlue
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.White
        Me.Button22.Location = New System.Drawing.Point(6, 152)
        Me.Button22.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(48, 26)
        Me.Button22.TabIndex = 53
        Me.Button22.Text = "تعديل"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'FrmDrivers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(1000, 550)
        Me.ControlBox = False
        Me.Controls.Add(Me.LBCAR)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.lbmalek)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.lbnotes)
        Me.Controls.Add(Me.ملاحظات)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.lbmob2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbident)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbchoice)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblastname)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.pnn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lbmob1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbfathtitle)
        Me.Controls.Add(Me.lbnational)
        Me.Controls.Add(Me.lbname)
        Me.Controls.Add(Me.lbfath)
        Me.Controls.Add(Me.lst)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmDrivers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إدارة السائقين"
        Me.Panel1.ResumeLayout(False)
        Me.pnn.ResumeLayout(False)
        Me.pnn.PerformLayout()
        CType(Me.newpic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents lst As ListBox
    Friend WithEvents lbfath As Label
    Friend WithEvents lbname As Label
    Friend WithEvents lbnational As Label
    Friend WithEvents lbfathtitle As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lbmob1 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents pnn As Panel
    Friend WithEvents Button8 As Button
    Friend WithEvents Label12 As Label
    Friend WithEvents Button12 As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents lblastname As Label
    Friend WithEvents Button13 As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents lbchoice As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents lbident As Label
    Friend WithEvents lbmob2 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button
    Friend WithEvents Button16 As Button
    Friend WithEvents lbimage As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents txname As TextBox
    Friend WithEvents Button9 As Button
    Friend WithEvents txmob2 As TextBox
    Friend WithEvents txident As TextBox
    Friend WithEvents txlast As TextBox
    Friend WithEvents txmob1 As TextBox
    Friend WithEvents txnational As TextBox
    Friend WithEvents txfath As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents pic As PictureBox
    Friend WithEvents Button17 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents newpic As PictureBox
    Friend WithEvents Button19 As Button
    Friend WithEvents Button18 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents cmb As ComboBox
    Friend WithEvents ofd As OpenFileDialog
    Friend WithEvents Label3 As Label
    Friend WithEvents txnotes As TextBox
    Friend WithEvents ملاحظات As Label
    Friend WithEvents lbnotes As Label
    Friend WithEvents Button20 As Button
    Friend WithEvents lbmalek As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Button21 As Button
    Friend WithEvents cmbmalekname As ComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents LBCAR As Label
    Friend WithEvents Button22 As Button
    Friend WithEvents Label19 As Label
    Friend WithEvents Button23 As Button
    Friend WithEvents lbcarkind As Label
End Class
