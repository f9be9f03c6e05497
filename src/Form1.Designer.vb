<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn_converter = New System.Windows.Forms.Button()
        Me.txt_cadena = New System.Windows.Forms.TextBox()
        Me.btn_converter2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_entrada = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'btn_converter
        '
        Me.btn_converter.Location = New System.Drawing.Point(41, 120)
        Me.btn_converter.Name = "btn_converter"
        Me.btn_converter.Size = New System.Drawing.Size(75, 23)
        Me.btn_converter.TabIndex = 0
        Me.btn_converter.Text = "Convertir +"
        Me.btn_converter.UseVisualStyleBackColor = True
        '
        'txt_cadena
        '
        Me.txt_cadena.Location = New System.Drawing.Point(41, 70)
        Me.txt_cadena.Multiline = True
        Me.txt_cadena.Name = "txt_cadena"
        Me.txt_cadena.Size = New System.Drawing.Size(199, 26)
        Me.txt_cadena.TabIndex = 1
        '
        'btn_converter2
        '
        Me.btn_converter2.Location = New System.Drawing.Point(165, 120)
        Me.btn_converter2.Name = "btn_converter2"
        Me.btn_converter2.Size = New System.Drawing.Size(75, 23)
        Me.btn_converter2.TabIndex = 2
        Me.btn_converter2.Text = "Convertir -"
        Me.btn_converter2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(287, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Label1"
        '
        'txt_entrada
        '
        Me.txt_entrada.Location = New System.Drawing.Point(41, 29)
        Me.txt_entrada.Multiline = True
        Me.txt_entrada.Name = "txt_entrada"
        Me.txt_entrada.Size = New System.Drawing.Size(199, 26)
        Me.txt_entrada.TabIndex = 4
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(364, 176)
        Me.Controls.Add(Me.txt_entrada)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn_converter2)
        Me.Controls.Add(Me.txt_cadena)
        Me.Controls.Add(Me.btn_converter)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_converter As System.Windows.Forms.Button
    Friend WithEvents txt_cadena As System.Windows.Forms.TextBox
    Friend WithEvents btn_converter2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_entrada As System.Windows.Forms.TextBox

End Class
