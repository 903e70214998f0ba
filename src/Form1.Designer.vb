<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbValor = New System.Windows.Forms.TextBox()
        Me.tb2 = New System.Windows.Forms.TextBox()
        Me.tb5 = New System.Windows.Forms.TextBox()
        Me.tb10 = New System.Windows.Forms.TextBox()
        Me.tb50 = New System.Windows.Forms.TextBox()
        Me.tb100 = New System.Windows.Forms.TextBox()
        Me.tb20 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(100, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(373, 55)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Caixa Eletrônico"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(95, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 33)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Valor R$"
        '
        'tbValor
        '
        Me.tbValor.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbValor.Location = New System.Drawing.Point(229, 118)
        Me.tbValor.Name = "tbValor"
        Me.tbValor.Size = New System.Drawing.Size(134, 40)
        Me.tbValor.TabIndex = 2
        '
        'tb2
        '
        Me.tb2.Location = New System.Drawing.Point(71, 228)
        Me.tb2.Name = "tb2"
        Me.tb2.Size = New System.Drawing.Size(100, 20)
        Me.tb2.TabIndex = 3
        '
        'tb5
        '
        Me.tb5.Location = New System.Drawing.Point(240, 228)
        Me.tb5.Name = "tb5"
        Me.tb5.Size = New System.Drawing.Size(100, 20)
        Me.tb5.TabIndex = 3
        '
        'tb10
        '
        Me.tb10.Location = New System.Drawing.Point(417, 228)
        Me.tb10.Name = "tb10"
        Me.tb10.Size = New System.Drawing.Size(100, 20)
        Me.tb10.TabIndex = 3
        '
        'tb50
        '
        Me.tb50.Location = New System.Drawing.Point(240, 364)
        Me.tb50.Name = "tb50"
        Me.tb50.Size = New System.Drawing.Size(100, 20)
        Me.tb50.TabIndex = 3
        '
        'tb100
        '
        Me.tb100.Location = New System.Drawing.Point(417, 364)
        Me.tb100.Name = "tb100"
        Me.tb100.Size = New System.Drawing.Size(100, 20)
        Me.tb100.TabIndex = 3
        '
        'tb20
        '
        Me.tb20.Location = New System.Drawing.Point(71, 364)
        Me.tb20.Name = "tb20"
        Me.tb20.Size = New System.Drawing.Size(100, 20)
        Me.tb20.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Image = My.Resources.Resources._20reais
        Me.Label6.Location = New System.Drawing.Point(55, 392)
        Me.Label6.MinimumSize = New System.Drawing.Size(130, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 62)
        Me.Label6.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Image = My.Resources.Resources._50reais
        Me.Label7.Location = New System.Drawing.Point(226, 392)
        Me.Label7.MinimumSize = New System.Drawing.Size(130, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(130, 62)
        Me.Label7.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Image = My.Resources.Resources._100reais
        Me.Label8.Location = New System.Drawing.Point(404, 392)
        Me.Label8.MinimumSize = New System.Drawing.Size(130, 62)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(130, 62)
        Me.Label8.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Image = My.Resources.Resources._10reais
        Me.Label5.Location = New System.Drawing.Point(404, 267)
        Me.Label5.MinimumSize = New System.Drawing.Size(130, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(130, 62)
        Me.Label5.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Image = My.Resources.Resources._5reais
        Me.Label4.Location = New System.Drawing.Point(226, 267)
        Me.Label4.MinimumSize = New System.Drawing.Size(130, 62)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(130, 62)
        Me.Label4.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Image = My.Resources.Resources._2reais
        Me.Label3.Location = New System.Drawing.Point(55, 267)
        Me.Label3.MinimumSize = New System.Drawing.Size(130, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(130, 62)
        Me.Label3.TabIndex = 4
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(81, 500)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 69)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Separar Notas"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(240, 500)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(109, 57)
        Me.Button2.TabIndex = 11
        Me.Button2.Text = "Limpar"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(405, 500)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(112, 57)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "Sair"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 628)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tb100)
        Me.Controls.Add(Me.tb50)
        Me.Controls.Add(Me.tb10)
        Me.Controls.Add(Me.tb5)
        Me.Controls.Add(Me.tb20)
        Me.Controls.Add(Me.tb2)
        Me.Controls.Add(Me.tbValor)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Caixa Eletrônico"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents tbValor As TextBox
    Friend WithEvents tb2 As TextBox
    Friend WithEvents tb5 As TextBox
    Friend WithEvents tb10 As TextBox
    Friend WithEvents tb50 As TextBox
    Friend WithEvents tb100 As TextBox
    Friend WithEvents tb20 As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
End Class
