<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmCars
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
        Me.lbmoror = New System.Windows.Forms.Label()
        Me.lbnum = New System.Windows.Forms.Label()
        Me.lbkind = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbcolor = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnn = New System.Windows.Forms.Panel()
        Me.txdetails = New System.Windows.Forms.TextBox()
        Me.txmodel = New System.Windows.Forms.TextBox()
        Me.txcolor = New System.Windows.Forms.TextBox()
        Me.txkind = New System.Windows.Forms.TextBox()
        Me.txmoror = New System.Windows.Forms.TextBox()
        Me.txno = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.lbdetails = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbmodel = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cmbkinds = New System.Windows.Forms.ComboBox()
        Me.Panel1.SuspendLayout()
        Me.pnn.SuspendLayout()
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
        Me.label1.Dock = System.Windows.Forms.DockStyle.Fill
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
        Me.lst.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point)
        Me.lst.FormattingEnabled = True
        Me.lst.ItemHeight = 19
        Me.lst.Location = New System.Drawing.Point(751, 75)
        Me.lst.Name = "lst"
        Me.lst.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lst.Size = New System.Drawing.Size(237, 460)
        Me.lst.TabIndex = 0
        '
        'lbmoror
        '
        Me.lbmoror.BackColor = System.Drawing.Color.White
        Me.lbmoror.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbmoror.ForeColor = System.Drawing.Color.Black
        Me.lbmoror.Location = New System.Drawing.Point(168, 71)
        Me.lbmoror.Name = "lbmoror"
        Me.lbmoror.Size = New System.Drawing.Size(360, 27)
        Me.lbmoror.TabIndex = 9
        Me.lbmoror.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbnum
        '
        Me.lbnum.BackColor = System.Drawing.Color.White
        Me.lbnum.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbnum.ForeColor = System.Drawing.Color.Black
        Me.lbnum.Location = New System.Drawing.Point(168, 37)
        Me.lbnum.Name = "lbnum"
        Me.lbnum.Size = New System.Drawing.Size(360, 27)
        Me.lbnum.TabIndex = 10
        Me.lbnum.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbkind
        '
        Me.lbkind.BackColor = System.Drawing.Color.White
        Me.lbkind.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbkind.ForeColor = System.Drawing.Color.Black
        Me.lbkind.Location = New System.Drawing.Point(168, 105)
        Me.lbkind.Name = "lbkind"
        Me.lbkind.Size = New System.Drawing.Size(360, 27)
        Me.lbkind.TabIndex = 11
        Me.lbkind.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(529, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 27)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "مرور"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Silver
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(529, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(155, 27)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "رقم السيارة"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(529, 105)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(155, 27)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "نوع السيارة"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Silver
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(529, 140)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(155, 27)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "لون السيارة"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbcolor
        '
        Me.lbcolor.BackColor = System.Drawing.Color.White
        Me.lbcolor.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbcolor.ForeColor = System.Drawing.Color.Black
        Me.lbcolor.Location = New System.Drawing.Point(168, 140)
        Me.lbcolor.Name = "lbcolor"
        Me.lbcolor.Size = New System.Drawing.Size(360, 27)
        Me.lbcolor.TabIndex = 17
        Me.lbcolor.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.SteelBlue
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(85, 71)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(77, 27)
        Me.Button2.TabIndex = 2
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
        Me.Button4.Location = New System.Drawing.Point(85, 246)
        Me.Button4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 27)
        Me.Button4.TabIndex = 8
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
        Me.Button5.Location = New System.Drawing.Point(85, 105)
        Me.Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(77, 27)
        Me.Button5.TabIndex = 3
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
        Me.Button6.Location = New System.Drawing.Point(85, 140)
        Me.Button6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(77, 27)
        Me.Button6.TabIndex = 4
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
        Me.Button7.Location = New System.Drawing.Point(446, 246)
        Me.Button7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(77, 27)
        Me.Button7.TabIndex = 7
        Me.Button7.Text = "جديد"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Silver
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(529, 246)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 27)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "اضف سيارة جديدة"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnn
        '
        Me.pnn.Controls.Add(Me.txdetails)
        Me.pnn.Controls.Add(Me.txmodel)
        Me.pnn.Controls.Add(Me.txcolor)
        Me.pnn.Controls.Add(Me.txkind)
        Me.pnn.Controls.Add(Me.txmoror)
        Me.pnn.Controls.Add(Me.txno)
        Me.pnn.Controls.Add(Me.Label3)
        Me.pnn.Controls.Add(Me.Label8)
        Me.pnn.Controls.Add(Me.Label9)
        Me.pnn.Controls.Add(Me.Label10)
        Me.pnn.Controls.Add(Me.Label13)
        Me.pnn.Controls.Add(Me.Label14)
        Me.pnn.Controls.Add(Me.Button9)
        Me.pnn.Controls.Add(Me.Button8)
        Me.pnn.Location = New System.Drawing.Point(117, 276)
        Me.pnn.Name = "pnn"
        Me.pnn.Size = New System.Drawing.Size(602, 262)
        Me.pnn.TabIndex = 24
        Me.pnn.Visible = False
        '
        'txdetails
        '
        Me.txdetails.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txdetails.Location = New System.Drawing.Point(51, 184)
        Me.txdetails.Name = "txdetails"
        Me.txdetails.Size = New System.Drawing.Size(359, 27)
        Me.txdetails.TabIndex = 5
        '
        'txmodel
        '
        Me.txmodel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txmodel.Location = New System.Drawing.Point(51, 151)
        Me.txmodel.Name = "txmodel"
        Me.txmodel.Size = New System.Drawing.Size(359, 27)
        Me.txmodel.TabIndex = 4
        '
        'txcolor
        '
        Me.txcolor.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txcolor.Location = New System.Drawing.Point(51, 117)
        Me.txcolor.Name = "txcolor"
        Me.txcolor.Size = New System.Drawing.Size(359, 27)
        Me.txcolor.TabIndex = 3
        '
        'txkind
        '
        Me.txkind.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txkind.Location = New System.Drawing.Point(51, 83)
        Me.txkind.Name = "txkind"
        Me.txkind.Size = New System.Drawing.Size(359, 27)
        Me.txkind.TabIndex = 2
        '
        'txmoror
        '
        Me.txmoror.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txmoror.Location = New System.Drawing.Point(51, 48)
        Me.txmoror.Name = "txmoror"
        Me.txmoror.Size = New System.Drawing.Size(359, 27)
        Me.txmoror.TabIndex = 1
        '
        'txno
        '
        Me.txno.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.txno.Location = New System.Drawing.Point(51, 15)
        Me.txno.Name = "txno"
        Me.txno.Size = New System.Drawing.Size(359, 27)
        Me.txno.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(413, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(155, 27)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "مواصفات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Silver
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(413, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(155, 27)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "موديل السيارة"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Silver
        Me.Label9.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(413, 117)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 27)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "لون السيارة"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Silver
        Me.Label10.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(413, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 27)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "نوع السيارة"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Silver
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(413, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(155, 27)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "رقم السيارة"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Silver
        Me.Label14.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(413, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(155, 27)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "مرور"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.SteelBlue
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ForeColor = System.Drawing.Color.White
        Me.Button9.Location = New System.Drawing.Point(153, 218)
        Me.Button9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(77, 29)
        Me.Button9.TabIndex = 7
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
        Me.Button8.Location = New System.Drawing.Point(253, 218)
        Me.Button8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(77, 29)
        Me.Button8.TabIndex = 6
        Me.Button8.Text = "حفظ"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.SteelBlue
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(85, 211)
        Me.Button10.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(77, 27)
        Me.Button10.TabIndex = 6
        Me.Button10.Text = "تعديل"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.SteelBlue
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(85, 176)
        Me.Button11.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(77, 27)
        Me.Button11.TabIndex = 5
        Me.Button11.Text = "تعديل"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'lbdetails
        '
        Me.lbdetails.BackColor = System.Drawing.Color.White
        Me.lbdetails.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbdetails.ForeColor = System.Drawing.Color.Black
        Me.lbdetails.Location = New System.Drawing.Point(168, 211)
        Me.lbdetails.Name = "lbdetails"
        Me.lbdetails.Size = New System.Drawing.Size(360, 27)
        Me.lbdetails.TabIndex = 28
        Me.lbdetails.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Silver
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(529, 211)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(155, 27)
        Me.Label11.TabIndex = 27
        Me.Label11.Text = "مواصفات"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Silver
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(529, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(155, 27)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "موديل السيارة"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbmodel
        '
        Me.lbmodel.BackColor = System.Drawing.Color.White
        Me.lbmodel.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.lbmodel.ForeColor = System.Drawing.Color.Black
        Me.lbmodel.Location = New System.Drawing.Point(168, 176)
        Me.lbmodel.Name = "lbmodel"
        Me.lbmodel.Size = New System.Drawing.Size(360, 27)
        Me.lbmodel.TabIndex = 25
        Me.lbmodel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.SteelBlue
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Silver
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.White
        Me.Button12.Location = New System.Drawing.Point(85, 36)
        Me.Button12.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(77, 27)
        Me.Button12.TabIndex = 1
        Me.Button12.Text = "تعديل"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Silver
        Me.Label15.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(168, 245)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(154, 27)
        Me.Label15.TabIndex = 32
        Me.Label15.Text = "حذف السيارة الحالية"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbkinds
        '
        Me.cmbkinds.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbkinds.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.cmbkinds.FormattingEnabled = True
        Me.cmbkinds.Items.AddRange(New Object() {"سائق", "مالك"})
        Me.cmbkinds.Location = New System.Drawing.Point(751, 35)
        Me.cmbkinds.Name = "cmbkinds"
        Me.cmbkinds.Size = New System.Drawing.Size(237, 27)
        Me.cmbkinds.TabIndex = 77
        '
        'FrmCars
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSlateGray
        Me.ClientSize = New System.Drawing.Size(1000, 550)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmbkinds)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.lbdetails)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lbmodel)
        Me.Controls.Add(Me.pnn)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.lbcolor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbkind)
        Me.Controls.Add(Me.lbnum)
        Me.Controls.Add(Me.lbmoror)
        Me.Controls.Add(Me.lst)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "FrmCars"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "إدارة السيارات"
        Me.Panel1.ResumeLayout(False)
        Me.pnn.ResumeLayout(False)
        Me.pnn.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents lst As ListBox
    Friend WithEvents lbmoror As Label
    Friend WithEvents lbnum As Label
    Friend WithEvents lbkind As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents lbcolor As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents pnn As Panel
    Friend WithEvents Button9 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents lbdetails As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents lbmodel As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txdetails As TextBox
    Friend WithEvents txmodel As TextBox
    Friend WithEvents txcolor As TextBox
    Friend WithEvents txkind As TextBox
    Friend WithEvents txmoror As TextBox
    Friend WithEvents txno As TextBox
    Friend WithEvents Button12 As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents cmbkinds As ComboBox
End Class
