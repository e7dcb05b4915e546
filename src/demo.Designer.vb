<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class demo
    Inherits System.Windows.Forms.Form

    'Form, bileşen listesini temizlemek için dispose eder.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Tasarımcısı tarafından gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyici kullanılarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(demo))
        Me.kod1 = New System.Windows.Forms.TextBox
        Me.kod3 = New System.Windows.Forms.TextBox
        Me.kod2 = New System.Windows.Forms.TextBox
        Me.kod4 = New System.Windows.Forms.TextBox
        Me.code4 = New System.Windows.Forms.TextBox
        Me.code1 = New System.Windows.Forms.TextBox
        Me.code2 = New System.Windows.Forms.TextBox
        Me.code3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.passdemo = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'kod1
        '
        Me.kod1.BackColor = System.Drawing.Color.Navy
        Me.kod1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kod1.ForeColor = System.Drawing.Color.White
        Me.kod1.Location = New System.Drawing.Point(33, 56)
        Me.kod1.Name = "kod1"
        Me.kod1.ReadOnly = True
        Me.kod1.Size = New System.Drawing.Size(65, 21)
        Me.kod1.TabIndex = 0
        Me.kod1.TabStop = False
        Me.kod1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kod3
        '
        Me.kod3.BackColor = System.Drawing.Color.Navy
        Me.kod3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kod3.ForeColor = System.Drawing.Color.White
        Me.kod3.Location = New System.Drawing.Point(175, 56)
        Me.kod3.Name = "kod3"
        Me.kod3.ReadOnly = True
        Me.kod3.Size = New System.Drawing.Size(65, 21)
        Me.kod3.TabIndex = 1
        Me.kod3.TabStop = False
        Me.kod3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kod2
        '
        Me.kod2.BackColor = System.Drawing.Color.Navy
        Me.kod2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kod2.ForeColor = System.Drawing.Color.White
        Me.kod2.Location = New System.Drawing.Point(104, 56)
        Me.kod2.Name = "kod2"
        Me.kod2.ReadOnly = True
        Me.kod2.Size = New System.Drawing.Size(65, 21)
        Me.kod2.TabIndex = 2
        Me.kod2.TabStop = False
        Me.kod2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kod4
        '
        Me.kod4.BackColor = System.Drawing.Color.Navy
        Me.kod4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.kod4.ForeColor = System.Drawing.Color.White
        Me.kod4.Location = New System.Drawing.Point(246, 56)
        Me.kod4.Name = "kod4"
        Me.kod4.ReadOnly = True
        Me.kod4.Size = New System.Drawing.Size(65, 21)
        Me.kod4.TabIndex = 3
        Me.kod4.TabStop = False
        Me.kod4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'code4
        '
        Me.code4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.code4.ForeColor = System.Drawing.Color.Navy
        Me.code4.Location = New System.Drawing.Point(246, 130)
        Me.code4.MaxLength = 100
        Me.code4.Name = "code4"
        Me.code4.Size = New System.Drawing.Size(65, 21)
        Me.code4.TabIndex = 4
        Me.code4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'code1
        '
        Me.code1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.code1.ForeColor = System.Drawing.Color.Navy
        Me.code1.Location = New System.Drawing.Point(33, 130)
        Me.code1.MaxLength = 100
        Me.code1.Name = "code1"
        Me.code1.Size = New System.Drawing.Size(65, 21)
        Me.code1.TabIndex = 1
        Me.code1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'code2
        '
        Me.code2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.code2.ForeColor = System.Drawing.Color.Navy
        Me.code2.Location = New System.Drawing.Point(104, 130)
        Me.code2.MaxLength = 100
        Me.code2.Name = "code2"
        Me.code2.Size = New System.Drawing.Size(65, 21)
        Me.code2.TabIndex = 2
        Me.code2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'code3
        '
        Me.code3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.code3.ForeColor = System.Drawing.Color.Navy
        Me.code3.Location = New System.Drawing.Point(175, 130)
        Me.code3.MaxLength = 100
        Me.code3.Name = "code3"
        Me.code3.Size = New System.Drawing.Size(65, 21)
        Me.code3.TabIndex = 3
        Me.code3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(119, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(108, 14)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "PROGRAM KODU"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(128, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 14)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "LİSANS KODU"
        '
        'passdemo
        '
        Me.passdemo.BackColor = System.Drawing.Color.Maroon
        Me.passdemo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.passdemo.ForeColor = System.Drawing.Color.White
        Me.passdemo.Location = New System.Drawing.Point(33, 193)
        Me.passdemo.Name = "passdemo"
        Me.passdemo.Size = New System.Drawing.Size(185, 23)
        Me.passdemo.TabIndex = 6
        Me.passdemo.Text = "DEMO SÜRÜMÜ KULLAN"
        Me.passdemo.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Navy
        Me.Label8.Location = New System.Drawing.Point(21, 248)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(307, 18)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "SATIN ALMAK İÇİN LÜTFEN 0000 5550100 ARAYIN"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancel.Image = Global.SelriDex.My.Resources.Resources.vazgec
        Me.btnCancel.Location = New System.Drawing.Point(278, 188)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(33, 33)
        Me.btnCancel.TabIndex = 72
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSave.Image = Global.SelriDex.My.Resources.Resources.ok1
        Me.btnSave.Location = New System.Drawing.Point(236, 188)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(33, 33)
        Me.btnSave.TabIndex = 71
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'demo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(347, 291)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.passdemo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.code3)
        Me.Controls.Add(Me.code2)
        Me.Controls.Add(Me.code1)
        Me.Controls.Add(Me.code4)
        Me.Controls.Add(Me.kod4)
        Me.Controls.Add(Me.kod2)
        Me.Controls.Add(Me.kod3)
        Me.Controls.Add(Me.kod1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "demo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lisans İşlemleri"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents kod1 As System.Windows.Forms.TextBox
    Friend WithEvents kod3 As System.Windows.Forms.TextBox
    Friend WithEvents kod2 As System.Windows.Forms.TextBox
    Friend WithEvents kod4 As System.Windows.Forms.TextBox
    Friend WithEvents code4 As System.Windows.Forms.TextBox
    Friend WithEvents code1 As System.Windows.Forms.TextBox
    Friend WithEvents code2 As System.Windows.Forms.TextBox
    Friend WithEvents code3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents passdemo As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
