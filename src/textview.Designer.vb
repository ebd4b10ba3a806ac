<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class textview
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
        Me.txExport = New System.Windows.Forms.RichTextBox()
        Me.btCopyAll = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txExport
        '
        Me.txExport.Location = New System.Drawing.Point(-2, -2)
        Me.txExport.Name = "txExport"
        Me.txExport.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.txExport.Size = New System.Drawing.Size(477, 291)
        Me.txExport.TabIndex = 0
        Me.txExport.Text = My.Resources.Resources.String1
        '
        'btCopyAll
        '
        Me.btCopyAll.Location = New System.Drawing.Point(381, 266)
        Me.btCopyAll.Name = "btCopyAll"
        Me.btCopyAll.Size = New System.Drawing.Size(75, 23)
        Me.btCopyAll.TabIndex = 1
        Me.btCopyAll.Text = "Копировать"
        Me.btCopyAll.UseVisualStyleBackColor = True
        '
        'textview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 289)
        Me.Controls.Add(Me.btCopyAll)
        Me.Controls.Add(Me.txExport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "textview"
        Me.Text = "Экспорт"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txExport As System.Windows.Forms.RichTextBox
    Friend WithEvents btCopyAll As System.Windows.Forms.Button

End Class
