<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmОбъектЛУ
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCaption = New System.Windows.Forms.Label()
        Me.lbl_Лесничество = New System.Windows.Forms.Label()
        Me.cmbox_Лесничество = New System.Windows.Forms.ComboBox()
        Me.lbl_УчЛесничество = New System.Windows.Forms.Label()
        Me.cmbox_УчЛесничество = New System.Windows.Forms.ComboBox()
        Me.lbl_ЛеснойУчасток = New System.Windows.Forms.Label()
        Me.txt_ЛеснойУчасток = New System.Windows.Forms.TextBox()
        Me.chk_Признак = New System.Windows.Forms.CheckBox()
        Me.lbl_ГодТаксации = New System.Windows.Forms.Label()
        Me.dtp_ГодТаксации = New System.Windows.Forms.DateTimePicker()
        Me.lbl_ДатаДокументации = New System.Windows.Forms.Label()
        Me.dtp_ДатаДокументации = New System.Windows.Forms.DateTimePicker()
        Me.btn_Save = New System.Windows.Forms.Button()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCaption
        '
        Me.lblCaption.BackColor = System.Drawing.Color.Gray
        Me.lblCaption.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblCaption.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCaption.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblCaption.Location = New System.Drawing.Point(0, 0)
        Me.lblCaption.Name = "lblCaption"
        Me.lblCaption.Size = New System.Drawing.Size(560, 55)
        Me.lblCaption.TabIndex = 0
        Me.lblCaption.Text = "Объект лесоустройства"
        Me.lblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Лесничество
        '
        Me.lbl_Лесничество.Location = New System.Drawing.Point(12, 75)
        Me.lbl_Лесничество.Name = "lbl_Лесничество"
        Me.lbl_Лесничество.Size = New System.Drawing.Size(190, 21)
        Me.lbl_Лесничество.TabIndex = 1
        Me.lbl_Лесничество.Text = "Лесничество"
        '
        'cmbox_Лесничество
        '
        Me.cmbox_Лесничество.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbox_Лесничество.Location = New System.Drawing.Point(210, 72)
        Me.cmbox_Лесничество.Name = "cmbox_Лесничество"
        Me.cmbox_Лесничество.Size = New System.Drawing.Size(330, 21)
        Me.cmbox_Лесничество.TabIndex = 2
        '
        'lbl_УчЛесничество
        '
        Me.lbl_УчЛесничество.Location = New System.Drawing.Point(12, 110)
        Me.lbl_УчЛесничество.Name = "lbl_УчЛесничество"
        Me.lbl_УчЛесничество.Size = New System.Drawing.Size(190, 21)
        Me.lbl_УчЛесничество.TabIndex = 3
        Me.lbl_УчЛесничество.Text = "Участковое лесничество"
        '
        'cmbox_УчЛесничество
        '
        Me.cmbox_УчЛесничество.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbox_УчЛесничество.Location = New System.Drawing.Point(210, 107)
        Me.cmbox_УчЛесничество.Name = "cmbox_УчЛесничество"
        Me.cmbox_УчЛесничество.Size = New System.Drawing.Size(330, 21)
        Me.cmbox_УчЛесничество.TabIndex = 4
        '
        'lbl_ЛеснойУчасток
        '
        Me.lbl_ЛеснойУчасток.Location = New System.Drawing.Point(12, 145)
        Me.lbl_ЛеснойУчасток.Name = "lbl_ЛеснойУчасток"
        Me.lbl_ЛеснойУчасток.Size = New System.Drawing.Size(190, 21)
        Me.lbl_ЛеснойУчасток.TabIndex = 5
        Me.lbl_ЛеснойУчасток.Text = "Номер лесного участка"
        '
        'txt_ЛеснойУчасток
        '
        Me.txt_ЛеснойУчасток.Location = New System.Drawing.Point(210, 142)
        Me.txt_ЛеснойУчасток.Name = "txt_ЛеснойУчасток"
        Me.txt_ЛеснойУчасток.Size = New System.Drawing.Size(330, 20)
        Me.txt_ЛеснойУчасток.TabIndex = 6
        '
        'chk_Признак
        '
        Me.chk_Признак.Location = New System.Drawing.Point(210, 175)
        Me.chk_Признак.Name = "chk_Признак"
        Me.chk_Признак.Size = New System.Drawing.Size(330, 21)
        Me.chk_Признак.TabIndex = 7
        Me.chk_Признак.Text = "Признак лесного участка"
        '
        'lbl_ГодТаксации
        '
        Me.lbl_ГодТаксации.Location = New System.Drawing.Point(12, 213)
        Me.lbl_ГодТаксации.Name = "lbl_ГодТаксации"
        Me.lbl_ГодТаксации.Size = New System.Drawing.Size(190, 21)
        Me.lbl_ГодТаксации.TabIndex = 8
        Me.lbl_ГодТаксации.Text = "Год таксации"
        '
        'dtp_ГодТаксации
        '
        Me.dtp_ГодТаксации.CustomFormat = "yyyy"
        Me.dtp_ГодТаксации.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp_ГодТаксации.Location = New System.Drawing.Point(210, 210)
        Me.dtp_ГодТаксации.Name = "dtp_ГодТаксации"
        Me.dtp_ГодТаксации.ShowUpDown = True
        Me.dtp_ГодТаксации.Size = New System.Drawing.Size(120, 20)
        Me.dtp_ГодТаксации.TabIndex = 9
        '
        'lbl_ДатаДокументации
        '
        Me.lbl_ДатаДокументации.Location = New System.Drawing.Point(12, 245)
        Me.lbl_ДатаДокументации.Name = "lbl_ДатаДокументации"
        Me.lbl_ДатаДокументации.Size = New System.Drawing.Size(190, 34)
        Me.lbl_ДатаДокументации.TabIndex = 10
        Me.lbl_ДатаДокументации.Text = "Дата введения в действие лесоустроительной документации"
        '
        'dtp_ДатаДокументации
        '
        Me.dtp_ДатаДокументации.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtp_ДатаДокументации.Location = New System.Drawing.Point(210, 245)
        Me.dtp_ДатаДокументации.Name = "dtp_ДатаДокументации"
        Me.dtp_ДатаДокументации.Size = New System.Drawing.Size(120, 20)
        Me.dtp_ДатаДокументации.TabIndex = 11
        '
        'btn_Save
        '
        Me.btn_Save.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Save.Location = New System.Drawing.Point(306, 295)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(114, 33)
        Me.btn_Save.TabIndex = 12
        Me.btn_Save.Text = "Сохранить"
        Me.btn_Save.UseVisualStyleBackColor = True
        '
        'btn_Close
        '
        Me.btn_Close.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Close.Location = New System.Drawing.Point(426, 295)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(114, 33)
        Me.btn_Close.TabIndex = 13
        Me.btn_Close.Text = "Закрыть"
        Me.btn_Close.UseVisualStyleBackColor = True
        '
        'frmОбъектЛУ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 345)
        Me.Controls.Add(Me.lblCaption)
        Me.Controls.Add(Me.lbl_Лесничество)
        Me.Controls.Add(Me.cmbox_Лесничество)
        Me.Controls.Add(Me.lbl_УчЛесничество)
        Me.Controls.Add(Me.cmbox_УчЛесничество)
        Me.Controls.Add(Me.lbl_ЛеснойУчасток)
        Me.Controls.Add(Me.txt_ЛеснойУчасток)
        Me.Controls.Add(Me.chk_Признак)
        Me.Controls.Add(Me.lbl_ГодТаксации)
        Me.Controls.Add(Me.dtp_ГодТаксации)
        Me.Controls.Add(Me.lbl_ДатаДокументации)
        Me.Controls.Add(Me.dtp_ДатаДокументации)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.btn_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmОбъектЛУ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmОбъектЛУ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents lbl_Лесничество As System.Windows.Forms.Label
    Friend WithEvents cmbox_Лесничество As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_УчЛесничество As System.Windows.Forms.Label
    Friend WithEvents cmbox_УчЛесничество As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_ЛеснойУчасток As System.Windows.Forms.Label
    Friend WithEvents txt_ЛеснойУчасток As System.Windows.Forms.TextBox
    Friend WithEvents chk_Признак As System.Windows.Forms.CheckBox
    Friend WithEvents lbl_ГодТаксации As System.Windows.Forms.Label
    Friend WithEvents dtp_ГодТаксации As System.Windows.Forms.DateTimePicker
    Friend WithEvents lbl_ДатаДокументации As System.Windows.Forms.Label
    Friend WithEvents dtp_ДатаДокументации As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_Save As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
End Class
