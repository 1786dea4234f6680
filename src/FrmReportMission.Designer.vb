<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmReportMission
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
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Panel1 = New Panel()
        Button1 = New Button()
        label1 = New Label()
        Button3 = New Button()
        Button8 = New Button()
        Label2 = New Label()
        dtt = New DateTimePicker()
        Label20 = New Label()
        dtf = New DateTimePicker()
        dgv = New DataGridView()
        Button2 = New Button()
        cmbboloi = New ComboBox()
        lbquant = New Label()
        Label4 = New Label()
        Column4 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn4 = New DataGridViewTextBoxColumn()
        Column9 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn5 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn6 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn7 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn1 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn2 = New DataGridViewTextBoxColumn()
        Column10 = New DataGridViewTextBoxColumn()
        Column11 = New DataGridViewTextBoxColumn()
        Column12 = New DataGridViewTextBoxColumn()
        Column13 = New DataGridViewTextBoxColumn()
        Column14 = New DataGridViewTextBoxColumn()
        Column15 = New DataGridViewTextBoxColumn()
        DataGridViewTextBoxColumn3 = New DataGridViewTextBoxColumn()
        Column1 = New DataGridViewTextBoxColumn()
        Column5 = New DataGridViewTextBoxColumn()
        Column6 = New DataGridViewTextBoxColumn()
        DataGridViewButtonColumn1 = New DataGridViewButtonColumn()
        Column2 = New DataGridViewButtonColumn()
        Column3 = New DataGridViewTextBoxColumn()
        Panel1.SuspendLayout()
        CType(dgv, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = Color.FromArgb(CByte(64), CByte(64), CByte(64))
        Panel1.Controls.Add(Button1)
        Panel1.Controls.Add(label1)
        Panel1.Controls.Add(Button3)
        Panel1.Dock = DockStyle.Top
        Panel1.Location = New Point(0, 0)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(1000, 26)
        Panel1.TabIndex = 7
        ' 
        ' Button1
        ' 
        Button1.BackColor = Color.SteelBlue
        Button1.Cursor = Cursors.Hand
        Button1.FlatAppearance.BorderColor = Color.Silver
        Button1.FlatStyle = FlatStyle.Flat
        Button1.Font = New Font("Calibri", 8.25F, FontStyle.Bold, GraphicsUnit.Point)
        Button1.ForeColor = Color.White
        Button1.Location = New Point(31, 3)
        Button1.Margin = New Padding(3, 4, 3, 4)
        Button1.Name = "Button1"
        Button1.Size = New Size(21, 19)
        Button1.TabIndex = 7
        Button1.Text = "v"
        Button1.UseVisualStyleBackColor = False
        ' 
        ' label1
        ' 
        label1.Dock = DockStyle.Right
        label1.Font = New Font("Calibri", 9F, FontStyle.Bold, GraphicsUnit.Point)
        label1.ForeColor = Color.LightSteelBlue
        label1.Location = New Point(686, 0)
        label1.Name = "label1"
        label1.Size = New Size(314, 26)
        label1.TabIndex = 6
        label1.Text = "Label1"
        label1.TextAlign = ContentAlignment.MiddleRight
        ' 
        ' Button3
        ' 
        Button3.BackColor = Color.SteelBlue
        Button3.Cursor = Cursors.Hand
        Button3.FlatAppearance.BorderColor = Color.Silver
        Button3.FlatStyle = FlatStyle.Flat
        Button3.Font = New Font("Calibri", 8.25F, FontStyle.Bold, GraphicsUnit.Point)
        Button3.ForeColor = Color.White
        Button3.Location = New Point(4, 3)
        Button3.Margin = New Padding(3, 4, 3, 4)
        Button3.Name = "Button3"
        Button3.Size = New Size(21, 19)
        Button3.TabIndex = 5
        Button3.Text = "X"
        Button3.UseVisualStyleBackColor = False
        ' 
        ' Button8
        ' 
        Button8.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Button8.BackColor = Color.SteelBlue
        Button8.Cursor = Cursors.Hand
        Button8.FlatAppearance.BorderColor = Color.Silver
        Button8.FlatStyle = FlatStyle.Flat
        Button8.ForeColor = Color.White
        Button8.Location = New Point(87, 35)
        Button8.Margin = New Padding(3, 4, 3, 4)
        Button8.Name = "Button8"
        Button8.Size = New Size(73, 24)
        Button8.TabIndex = 102
        Button8.Text = "استعلام"
        Button8.UseVisualStyleBackColor = False
        ' 
        ' Label2
        ' 
        Label2.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label2.AutoSize = True
        Label2.BackColor = Color.SlateGray
        Label2.Font = New Font("Calibri", 12F, FontStyle.Regular, GraphicsUnit.Point)
        Label2.ForeColor = Color.White
        Label2.Location = New Point(695, 34)
        Label2.Name = "Label2"
        Label2.Size = New Size(65, 19)
        Label2.TabIndex = 101
        Label2.Text = "إلى التاريخ"
        ' 
        ' dtt
        ' 
        dtt.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        dtt.CustomFormat = "dd/MM/yyyy"
        dtt.Format = DateTimePickerFormat.Custom
        dtt.Location = New Point(534, 34)
        dtt.Name = "dtt"
        dtt.Size = New Size(154, 22)
        dtt.TabIndex = 100
        ' 
        ' Label20
        ' 
        Label20.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label20.AutoSize = True
        Label20.BackColor = Color.SlateGray
        Label20.Font = New Font("Calibri", 12F, FontStyle.Regular, GraphicsUnit.Point)
        Label20.ForeColor = Color.White
        Label20.Location = New Point(925, 34)
        Label20.Name = "Label20"
        Label20.Size = New Size(66, 19)
        Label20.TabIndex = 99
        Label20.Text = "من التاريخ"
        ' 
        ' dtf
        ' 
        dtf.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        dtf.CustomFormat = "dd/MM/yyyy"
        dtf.Format = DateTimePickerFormat.Custom
        dtf.Location = New Point(764, 34)
        dtf.Name = "dtf"
        dtf.Size = New Size(154, 22)
        dtf.TabIndex = 98
        ' 
        ' dgv
        ' 
        dgv.AllowUserToAddRows = False
        dgv.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        dgv.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.DisplayedCells
        dgv.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        dgv.Columns.AddRange(New DataGridViewColumn() {Column4, DataGridViewTextBoxColumn4, Column9, DataGridViewTextBoxColumn5, DataGridViewTextBoxColumn6, DataGridViewTextBoxColumn7, DataGridViewTextBoxColumn1, DataGridViewTextBoxColumn2, Column10, Column11, Column12, Column13, Column14, Column15, DataGridViewTextBoxColumn3, Column1, Column5, Column6, DataGridViewButtonColumn1, Column2, Column3})
        dgv.Location = New Point(10, 65)
        dgv.Name = "dgv"
        dgv.RightToLeft = RightToLeft.Yes
        dgv.RowTemplate.Height = 25
        dgv.Size = New Size(980, 476)
        dgv.TabIndex = 103
        ' 
        ' Button2
        ' 
        Button2.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Button2.BackColor = Color.SteelBlue
        Button2.Cursor = Cursors.Hand
        Button2.FlatAppearance.BorderColor = Color.Silver
        Button2.FlatStyle = FlatStyle.Flat
        Button2.ForeColor = Color.White
        Button2.Location = New Point(9, 36)
        Button2.Margin = New Padding(3, 4, 3, 4)
        Button2.Name = "Button2"
        Button2.Size = New Size(73, 24)
        Button2.TabIndex = 104
        Button2.Text = "طباعة"
        Button2.UseVisualStyleBackColor = False
        ' 
        ' cmbboloi
        ' 
        cmbboloi.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        cmbboloi.DropDownStyle = ComboBoxStyle.DropDownList
        cmbboloi.Font = New Font("Calibri", 9.75F, FontStyle.Regular, GraphicsUnit.Point)
        cmbboloi.FormattingEnabled = True
        cmbboloi.Items.AddRange(New Object() {"تجاهل البوليصة", "مع بوليصة", "بدون بوليصة"})
        cmbboloi.Location = New Point(365, 34)
        cmbboloi.Name = "cmbboloi"
        cmbboloi.Size = New Size(148, 23)
        cmbboloi.TabIndex = 111
        ' 
        ' lbquant
        ' 
        lbquant.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        lbquant.BackColor = Color.White
        lbquant.Font = New Font("Calibri", 12F, FontStyle.Regular, GraphicsUnit.Point)
        lbquant.ForeColor = Color.Black
        lbquant.Location = New Point(172, 32)
        lbquant.Name = "lbquant"
        lbquant.Size = New Size(101, 28)
        lbquant.TabIndex = 113
        lbquant.Text = "0"
        lbquant.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label4
        ' 
        Label4.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Label4.AutoSize = True
        Label4.BackColor = Color.SlateGray
        Label4.Font = New Font("Calibri", 12F, FontStyle.Regular, GraphicsUnit.Point)
        Label4.ForeColor = Color.White
        Label4.Location = New Point(279, 36)
        Label4.Name = "Label4"
        Label4.Size = New Size(80, 19)
        Label4.TabIndex = 112
        Label4.Text = "عدد المهمات"
        ' 
        ' Column4
        ' 
        Column4.HeaderText = "ريفرنس"
        Column4.Name = "Column4"
        ' 
        ' DataGridViewTextBoxColumn4
        ' 
        DataGridViewTextBoxColumn4.FillWeight = 130F
        DataGridViewTextBoxColumn4.HeaderText = "السائق"
        DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        DataGridViewTextBoxColumn4.Width = 130
        ' 
        ' Column9
        ' 
        Column9.HeaderText = "الهاتف"
        Column9.Name = "Column9"
        ' 
        ' DataGridViewTextBoxColumn5
        ' 
        DataGridViewTextBoxColumn5.FillWeight = 130F
        DataGridViewTextBoxColumn5.HeaderText = "السيارة"
        DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        DataGridViewTextBoxColumn5.Width = 130
        ' 
        ' DataGridViewTextBoxColumn6
        ' 
        DataGridViewTextBoxColumn6.FillWeight = 130F
        DataGridViewTextBoxColumn6.HeaderText = "الانطلاق"
        DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        DataGridViewTextBoxColumn6.Width = 130
        ' 
        ' DataGridViewTextBoxColumn7
        ' 
        DataGridViewTextBoxColumn7.FillWeight = 130F
        DataGridViewTextBoxColumn7.HeaderText = "الوصول"
        DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        DataGridViewTextBoxColumn7.Width = 130
        ' 
        ' DataGridViewTextBoxColumn1
        ' 
        DataGridViewCellStyle30.Format = "d"
        DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle30
        DataGridViewTextBoxColumn1.HeaderText = "تاريخ البدء"
        DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        ' 
        ' DataGridViewTextBoxColumn2
        ' 
        DataGridViewCellStyle31.Format = "d"
        DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle31
        DataGridViewTextBoxColumn2.HeaderText = "تاريخ الانتهاء"
        DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        ' 
        ' Column10
        ' 
        DataGridViewCellStyle32.WrapMode = DataGridViewTriState.True
        Column10.DefaultCellStyle = DataGridViewCellStyle32
        Column10.FillWeight = 300F
        Column10.HeaderText = "خط السير"
        Column10.Name = "Column10"
        Column10.Width = 300
        ' 
        ' Column11
        ' 
        Column11.FillWeight = 130F
        Column11.HeaderText = "نوع المواد"
        Column11.Name = "Column11"
        Column11.Width = 130
        ' 
        ' Column12
        ' 
        Column12.FillWeight = 110F
        Column12.HeaderText = "الكمية/طن"
        Column12.Name = "Column12"
        Column12.Width = 110
        ' 
        ' Column13
        ' 
        Column13.FillWeight = 150F
        Column13.HeaderText = "الجهة الموردة"
        Column13.Name = "Column13"
        Column13.Width = 150
        ' 
        ' Column14
        ' 
        Column14.FillWeight = 150F
        Column14.HeaderText = "الجهة المستلمة"
        Column14.Name = "Column14"
        Column14.Width = 150
        ' 
        ' Column15
        ' 
        Column15.FillWeight = 130F
        Column15.HeaderText = "مناطق التوزيع"
        Column15.Name = "Column15"
        Column15.Width = 130
        ' 
        ' DataGridViewTextBoxColumn3
        ' 
        DataGridViewTextBoxColumn3.HeaderText = "الحالة"
        DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        ' 
        ' Column1
        ' 
        Column1.HeaderText = "id"
        Column1.Name = "Column1"
        Column1.Visible = False
        ' 
        ' Column5
        ' 
        Column5.HeaderText = "البوليصة"
        Column5.Name = "Column5"
        ' 
        ' Column6
        ' 
        Column6.HeaderText = "ملاحظات"
        Column6.Name = "Column6"
        ' 
        ' DataGridViewButtonColumn1
        ' 
        DataGridViewCellStyle33.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle33.BackColor = Color.SteelBlue
        DataGridViewCellStyle33.ForeColor = Color.White
        DataGridViewButtonColumn1.DefaultCellStyle = DataGridViewCellStyle33
        DataGridViewButtonColumn1.FillWeight = 80F
        DataGridViewButtonColumn1.FlatStyle = FlatStyle.Popup
        DataGridViewButtonColumn1.HeaderText = "عرض و تعديل"
        DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        DataGridViewButtonColumn1.Width = 80
        ' 
        ' Column2
        ' 
        DataGridViewCellStyle34.Alignment = DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = Color.SteelBlue
        DataGridViewCellStyle34.ForeColor = Color.White
        Column2.DefaultCellStyle = DataGridViewCellStyle34
        Column2.FlatStyle = FlatStyle.Popup
        Column2.HeaderText = "تكرار"
        Column2.Name = "Column2"
        ' 
        ' Column3
        ' 
        Column3.HeaderText = "ref"
        Column3.Name = "Column3"
        Column3.Visible = False
        ' 
        ' FrmReportMission
        ' 
        AutoScaleDimensions = New SizeF(6F, 14F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.LightSlateGray
        ClientSize = New Size(1000, 550)
        ControlBox = False
        Controls.Add(lbquant)
        Controls.Add(Label4)
        Controls.Add(cmbboloi)
        Controls.Add(Button2)
        Controls.Add(dgv)
        Controls.Add(Button8)
        Controls.Add(Label2)
        Controls.Add(dtt)
        Controls.Add(Label20)
        Controls.Add(dtf)
        Controls.Add(Panel1)
        Font = New Font("Calibri", 9F, FontStyle.Regular, GraphicsUnit.Point)
        FormBorderStyle = FormBorderStyle.None
        Name = "FrmReportMission"
        StartPosition = FormStartPosition.CenterParent
        Panel1.ResumeLayout(False)
        CType(dgv, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Panel1 As Panel
    Friend WithEvents Button3 As Button
    Friend WithEvents label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents dtt As DateTimePicker
    Friend WithEvents Label20 As Label
    Friend WithEvents dtf As DateTimePicker
    Friend WithEvents dgv As DataGridView
    Friend WithEvents Button2 As Button
    Friend WithEvents cmbboloi As ComboBox
    Friend WithEvents lbquant As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Column4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Column9 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents Column10 As DataGridViewTextBoxColumn
    Friend WithEvents Column11 As DataGridViewTextBoxColumn
    Friend WithEvents Column12 As DataGridViewTextBoxColumn
    Friend WithEvents Column13 As DataGridViewTextBoxColumn
    Friend WithEvents Column14 As DataGridViewTextBoxColumn
    Friend WithEvents Column15 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents Column1 As DataGridViewTextBoxColumn
    Friend WithEvents Column5 As DataGridViewTextBoxColumn
    Friend WithEvents Column6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn1 As DataGridViewButtonColumn
    Friend WithEvents Column2 As DataGridViewButtonColumn
    Friend WithEvents Column3 As DataGridViewTextBoxColumn
End Class
