<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmВводТаксации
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
        Me.lbl_Объект = New System.Windows.Forms.Label()
        Me.lbl_Площадь = New System.Windows.Forms.Label()
        Me.txt_Площадь = New System.Windows.Forms.TextBox()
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
        Me.lblCaption.Text = "Площадь объекта ЛУ"
        Me.lblCaption.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Объект
        '
        Me.lbl_Объект.Location = New System.Drawing.Point(12, 70)
        Me.lbl_Объект.Name = "lbl_Объект"
        Me.lbl_Объект.Size = New System.Drawing.Size(528, 40)
        Me.lbl_Объект.TabIndex = 1
        '
        'lbl_Площадь
        '
        Me.lbl_Площадь.Location = New System.Drawing.Point(12, 123)
        Me.lbl_Площадь.Name = "lbl_Площадь"
        Me.lbl_Площадь.Size = New System.Drawing.Size(190, 21)
        Me.lbl_Площадь.TabIndex = 2
        Me.lbl_Площадь.Text = "Площадь, га"
        '
        'txt_Площадь
        '
        Me.txt_Площадь.Location = New System.Drawing.Point(210, 120)
        Me.txt_Площадь.Name = "txt_Площадь"
        Me.txt_Площадь.Size = New System.Drawing.Size(120, 20)
        Me.txt_Площадь.TabIndex = 3
        '
        'btn_Save
        '
        Me.btn_Save.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Save.Location = New System.Drawing.Point(306, 165)
        Me.btn_Save.Name = "btn_Save"
        Me.btn_Save.Size = New System.Drawing.Size(114, 33)
        Me.btn_Save.TabIndex = 4
        Me.btn_Save.Text = "Сохранить"
        Me.btn_Save.UseVisualStyleBackColor = True
        '
        'btn_Close
        '
        Me.btn_Close.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold)
        Me.btn_Close.Location = New System.Drawing.Point(426, 165)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(114, 33)
        Me.btn_Close.TabIndex = 5
        Me.btn_Close.Text = "Закрыть"
        Me.btn_Close.UseVisualStyleBackColor = True
        '
        'frmВводТаксации
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 215)
        Me.Controls.Add(Me.lblCaption)
        Me.Controls.Add(Me.lbl_Объект)
        Me.Controls.Add(Me.lbl_Площадь)
        Me.Controls.Add(Me.txt_Площадь)
        Me.Controls.Add(Me.btn_Save)
        Me.Controls.Add(Me.btn_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmВводТаксации"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmВводТаксации"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCaption As System.Windows.Forms.Label
    Friend WithEvents lbl_Объект As System.Windows.Forms.Label
    Friend WithEvents lbl_Площадь As System.Windows.Forms.Label
    Friend WithEvents txt_Площадь As System.Windows.Forms.TextBox
    Friend WithEvents btn_Save As System.Windows.Forms.Button
    Friend WithEvents btn_Close As System.Windows.Forms.Button
End Class
