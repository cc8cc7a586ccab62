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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.radperkalian = New System.Windows.Forms.RadioButton()
        Me.radpengurangan = New System.Windows.Forms.RadioButton()
        Me.radpenjumlahan = New System.Windows.Forms.RadioButton()
        Me.radpembagian = New System.Windows.Forms.RadioButton()
        Me.radpangkat = New System.Windows.Forms.RadioButton()
        Me.radakar = New System.Windows.Forms.RadioButton()
        Me.txtangka1 = New System.Windows.Forms.TextBox()
        Me.txtangka2 = New System.Windows.Forms.TextBox()
        Me.lblhasil = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txtpangkat = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(71, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bilangan 1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(71, 98)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Bilangan 2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(71, 150)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Hasil"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.radperkalian)
        Me.GroupBox1.Controls.Add(Me.radpengurangan)
        Me.GroupBox1.Controls.Add(Me.radpenjumlahan)
        Me.GroupBox1.Controls.Add(Me.radpembagian)
        Me.GroupBox1.Controls.Add(Me.radpangkat)
        Me.GroupBox1.Controls.Add(Me.radakar)
        Me.GroupBox1.Location = New System.Drawing.Point(74, 231)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(581, 138)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Operasi"
        '
        'radperkalian
        '
        Me.radperkalian.AutoSize = True
        Me.radperkalian.Location = New System.Drawing.Point(304, 103)
        Me.radperkalian.Name = "radperkalian"
        Me.radperkalian.Size = New System.Drawing.Size(85, 20)
        Me.radperkalian.TabIndex = 5
        Me.radperkalian.TabStop = True
        Me.radperkalian.Text = "Perkalian"
        Me.radperkalian.UseVisualStyleBackColor = True
        '
        'radpengurangan
        '
        Me.radpengurangan.AutoSize = True
        Me.radpengurangan.Location = New System.Drawing.Point(304, 68)
        Me.radpengurangan.Name = "radpengurangan"
        Me.radpengurangan.Size = New System.Drawing.Size(109, 20)
        Me.radpengurangan.TabIndex = 4
        Me.radpengurangan.TabStop = True
        Me.radpengurangan.Text = "Pengurangan"
        Me.radpengurangan.UseVisualStyleBackColor = True
        '
        'radpenjumlahan
        '
        Me.radpenjumlahan.AutoSize = True
        Me.radpenjumlahan.Location = New System.Drawing.Point(304, 33)
        Me.radpenjumlahan.Name = "radpenjumlahan"
        Me.radpenjumlahan.Size = New System.Drawing.Size(106, 20)
        Me.radpenjumlahan.TabIndex = 3
        Me.radpenjumlahan.TabStop = True
        Me.radpenjumlahan.Text = "Penjumlahan"
        Me.radpenjumlahan.UseVisualStyleBackColor = True
        '
        'radpembagian
        '
        Me.radpembagian.AutoSize = True
        Me.radpembagian.Location = New System.Drawing.Point(24, 103)
        Me.radpembagian.Name = "radpembagian"
        Me.radpembagian.Size = New System.Drawing.Size(98, 20)
        Me.radpembagian.TabIndex = 2
        Me.radpembagian.TabStop = True
        Me.radpembagian.Text = "Pembagian"
        Me.radpembagian.UseVisualStyleBackColor = True
        '
        'radpangkat
        '
        Me.radpangkat.AutoSize = True
        Me.radpangkat.Location = New System.Drawing.Point(24, 68)
        Me.radpangkat.Name = "radpangkat"
        Me.radpangkat.Size = New System.Drawing.Size(78, 20)
        Me.radpangkat.TabIndex = 1
        Me.radpangkat.TabStop = True
        Me.radpangkat.Text = "Pangkat"
        Me.radpangkat.UseVisualStyleBackColor = True
        '
        'radakar
        '
        Me.radakar.AutoSize = True
        Me.radakar.Location = New System.Drawing.Point(24, 33)
        Me.radakar.Name = "radakar"
        Me.radakar.Size = New System.Drawing.Size(109, 20)
        Me.radakar.TabIndex = 0
        Me.radakar.TabStop = True
        Me.radakar.Text = "Akar kuadrad"
        Me.radakar.UseVisualStyleBackColor = True
        '
        'txtangka1
        '
        Me.txtangka1.Location = New System.Drawing.Point(190, 40)
        Me.txtangka1.Name = "txtangka1"
        Me.txtangka1.Size = New System.Drawing.Size(157, 22)
        Me.txtangka1.TabIndex = 4
        '
        'txtangka2
        '
        Me.txtangka2.Location = New System.Drawing.Point(190, 95)
        Me.txtangka2.Name = "txtangka2"
        Me.txtangka2.Size = New System.Drawing.Size(157, 22)
        Me.txtangka2.TabIndex = 5
        '
        'lblhasil
        '
        Me.lblhasil.Location = New System.Drawing.Point(190, 150)
        Me.lblhasil.Name = "lblhasil"
        Me.lblhasil.Size = New System.Drawing.Size(157, 22)
        Me.lblhasil.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(74, 393)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Hitung"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(298, 393)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txtpangkat
        '
        Me.txtpangkat.Location = New System.Drawing.Point(473, 40)
        Me.txtpangkat.Name = "txtpangkat"
        Me.txtpangkat.Size = New System.Drawing.Size(118, 22)
        Me.txtpangkat.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(375, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Bil pangkat"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(696, 450)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtpangkat)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblhasil)
        Me.Controls.Add(Me.txtangka2)
        Me.Controls.Add(Me.txtangka1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "1234567890(mahasiswa)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtangka1 As TextBox
    Friend WithEvents txtangka2 As TextBox
    Friend WithEvents lblhasil As TextBox
    Friend WithEvents radperkalian As RadioButton
    Friend WithEvents radpengurangan As RadioButton
    Friend WithEvents radpenjumlahan As RadioButton
    Friend WithEvents radpembagian As RadioButton
    Friend WithEvents radpangkat As RadioButton
    Friend WithEvents radakar As RadioButton
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents txtpangkat As TextBox
    Friend WithEvents Label4 As Label
End Class
