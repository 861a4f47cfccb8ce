<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmИмпорт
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
        Me.lbl_Файлы = New System.Windows.Forms.Label()
        Me.lst_Файлы = New System.Windows.Forms.CheckedListBox()
        Me.btn_Импорт = New System.Windows.Forms.Button()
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
        Me.lblCaption.Text = "Импорт транспортных файлов"
        Me.lblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Файлы
        '
        Me.lbl_Файлы.Location = New System.Drawing.Point(12, 65)
        Me.lbl_Файлы.Name = "lbl_Файлы"
        Me.lbl_Файлы.Size = New System.Drawing.Size(528, 21)
        Me.lbl_Файлы.TabIndex = 1
        Me.lbl_Файлы.Text = "Отметьте файлы из папки ""Загрузка"":"
        '
        'lst_Файлы
        '
        Me.lst_Файлы.CheckOnClick = True
        Me.lst_Файлы.Location = New System.Drawing.Point(12, 90)
        Me.lst_Файлы.Name = "lst_Файлы"
        Me.lst_Файлы.Size = New System.Drawing.Size(528, 184)
        Me.lst_Файлы.TabIndex = 2
        '
        'btn_Импорт
        '
        Me.btn_Импорт.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Импорт.Location = New System.Drawing.Point(306, 290)
        Me.btn_Импорт.Name = "btn_Импорт"
        Me.btn_Импорт.Size = New System.Drawing.Size(114, 33)
        Me.btn_Импорт.TabIndex = 3
        Me.btn_Импорт.Text = "Импорт"
        Me.btn_Импорт.UseVisualStyleBackColor = True
        '
        'btn_Close
        '
        Me.btn_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Close.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Close.Location = New System.Drawing.Point(426, 290)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(114, 33)
        Me.btn_Close.TabIndex = 4
        Me.btn_Close.Text = "Закрыть"
        Me.btn_Close.UseVisualStyleBackColor = True
        '
        'frmИмпорт
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(560, 340)
        Me.Controls.Add(Me.lblCaption)
        Me.Controls.Add(Me.lbl_Файлы)
        Me.Controls.Add(Me.lst_Файлы)
        Me.Controls.Add(Me.btn_Импорт)
        Me.Controls.Add(Me.btn_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmИмпорт"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmИмпорт"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents lbl_Файлы As System.Windows.Forms.Label
    Friend WithEvents lst_Файлы As System.Windows.Forms.CheckedListBox
    Friend WithEvents btn_Импорт As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
End Class
