<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Binärrechner
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows-Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Binärrechner))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button256 = New System.Windows.Forms.Button()
        Me.Button512 = New System.Windows.Forms.Button()
        Me.Button1024 = New System.Windows.Forms.Button()
        Me.Button2048 = New System.Windows.Forms.Button()
        Me.Button_Dezi = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox2048 = New System.Windows.Forms.TextBox()
        Me.TextBox1024 = New System.Windows.Forms.TextBox()
        Me.TextBox512 = New System.Windows.Forms.TextBox()
        Me.TextBox256 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox_Dezimal = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(760, 59)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 39)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(691, 59)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(63, 39)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(622, 59)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(63, 39)
        Me.Button4.TabIndex = 2
        Me.Button4.Text = "4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(553, 59)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(63, 39)
        Me.Button8.TabIndex = 3
        Me.Button8.Text = "8"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.Location = New System.Drawing.Point(484, 59)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(63, 39)
        Me.Button16.TabIndex = 4
        Me.Button16.Text = "16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.Location = New System.Drawing.Point(415, 59)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(63, 39)
        Me.Button32.TabIndex = 5
        Me.Button32.Text = "32"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button64
        '
        Me.Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button64.Location = New System.Drawing.Point(346, 59)
        Me.Button64.Name = "Button64"
        Me.Button64.Size = New System.Drawing.Size(63, 39)
        Me.Button64.TabIndex = 6
        Me.Button64.Text = "64"
        Me.Button64.UseVisualStyleBackColor = True
        '
        'Button128
        '
        Me.Button128.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button128.Location = New System.Drawing.Point(277, 59)
        Me.Button128.Name = "Button128"
        Me.Button128.Size = New System.Drawing.Size(63, 39)
        Me.Button128.TabIndex = 7
        Me.Button128.Text = "128"
        Me.Button128.UseVisualStyleBackColor = True
        '
        'Button256
        '
        Me.Button256.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button256.Location = New System.Drawing.Point(210, 59)
        Me.Button256.Name = "Button256"
        Me.Button256.Size = New System.Drawing.Size(61, 39)
        Me.Button256.TabIndex = 8
        Me.Button256.Text = "256"
        Me.Button256.UseVisualStyleBackColor = True
        '
        'Button512
        '
        Me.Button512.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button512.Location = New System.Drawing.Point(143, 59)
        Me.Button512.Name = "Button512"
        Me.Button512.Size = New System.Drawing.Size(61, 39)
        Me.Button512.TabIndex = 9
        Me.Button512.Text = "512"
        Me.Button512.UseVisualStyleBackColor = True
        '
        'Button1024
        '
        Me.Button1024.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1024.Location = New System.Drawing.Point(76, 59)
        Me.Button1024.Name = "Button1024"
        Me.Button1024.Size = New System.Drawing.Size(61, 39)
        Me.Button1024.TabIndex = 10
        Me.Button1024.Text = "1024"
        Me.Button1024.UseVisualStyleBackColor = True
        '
        'Button2048
        '
        Me.Button2048.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2048.Location = New System.Drawing.Point(9, 59)
        Me.Button2048.Name = "Button2048"
        Me.Button2048.Size = New System.Drawing.Size(61, 39)
        Me.Button2048.TabIndex = 11
        Me.Button2048.Text = "2048"
        Me.Button2048.UseVisualStyleBackColor = True
        '
        'Button_Dezi
        '
        Me.Button_Dezi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Dezi.Location = New System.Drawing.Point(21, 21)
        Me.Button_Dezi.Name = "Button_Dezi"
        Me.Button_Dezi.Size = New System.Drawing.Size(190, 74)
        Me.Button_Dezi.TabIndex = 24
        Me.Button_Dezi.Text = "Berechne Dezimal"
        Me.Button_Dezi.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Button2048)
        Me.GroupBox1.Controls.Add(Me.TextBox2048)
        Me.GroupBox1.Controls.Add(Me.Button1024)
        Me.GroupBox1.Controls.Add(Me.TextBox1024)
        Me.GroupBox1.Controls.Add(Me.Button512)
        Me.GroupBox1.Controls.Add(Me.TextBox512)
        Me.GroupBox1.Controls.Add(Me.Button256)
        Me.GroupBox1.Controls.Add(Me.TextBox256)
        Me.GroupBox1.Controls.Add(Me.Button128)
        Me.GroupBox1.Controls.Add(Me.TextBox128)
        Me.GroupBox1.Controls.Add(Me.Button64)
        Me.GroupBox1.Controls.Add(Me.TextBox64)
        Me.GroupBox1.Controls.Add(Me.Button32)
        Me.GroupBox1.Controls.Add(Me.TextBox32)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.TextBox16)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 126)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(840, 119)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Binär"
        '
        'TextBox2048
        '
        Me.TextBox2048.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox2048.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2048.Location = New System.Drawing.Point(31, 27)
        Me.TextBox2048.Name = "TextBox2048"
        Me.TextBox2048.Size = New System.Drawing.Size(20, 26)
        Me.TextBox2048.TabIndex = 32
        Me.TextBox2048.Text = "0"
        '
        'TextBox1024
        '
        Me.TextBox1024.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox1024.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1024.Location = New System.Drawing.Point(100, 27)
        Me.TextBox1024.Name = "TextBox1024"
        Me.TextBox1024.Size = New System.Drawing.Size(20, 26)
        Me.TextBox1024.TabIndex = 31
        Me.TextBox1024.Text = "0"
        '
        'TextBox512
        '
        Me.TextBox512.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox512.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox512.Location = New System.Drawing.Point(166, 27)
        Me.TextBox512.Name = "TextBox512"
        Me.TextBox512.Size = New System.Drawing.Size(20, 26)
        Me.TextBox512.TabIndex = 31
        Me.TextBox512.Text = "0"
        '
        'TextBox256
        '
        Me.TextBox256.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox256.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox256.Location = New System.Drawing.Point(233, 27)
        Me.TextBox256.Name = "TextBox256"
        Me.TextBox256.Size = New System.Drawing.Size(20, 26)
        Me.TextBox256.TabIndex = 31
        Me.TextBox256.Text = "0"
        '
        'TextBox128
        '
        Me.TextBox128.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox128.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox128.Location = New System.Drawing.Point(300, 27)
        Me.TextBox128.Name = "TextBox128"
        Me.TextBox128.Size = New System.Drawing.Size(20, 26)
        Me.TextBox128.TabIndex = 31
        Me.TextBox128.Text = "0"
        '
        'TextBox64
        '
        Me.TextBox64.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox64.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox64.Location = New System.Drawing.Point(370, 27)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(20, 26)
        Me.TextBox64.TabIndex = 31
        Me.TextBox64.Text = "0"
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(438, 27)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(20, 26)
        Me.TextBox32.TabIndex = 31
        Me.TextBox32.Text = "0"
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(507, 27)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(20, 26)
        Me.TextBox16.TabIndex = 31
        Me.TextBox16.Text = "0"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(575, 27)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(20, 26)
        Me.TextBox8.TabIndex = 31
        Me.TextBox8.Text = "0"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(645, 27)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(20, 26)
        Me.TextBox4.TabIndex = 32
        Me.TextBox4.Text = "0"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(712, 27)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(20, 26)
        Me.TextBox2.TabIndex = 31
        Me.TextBox2.Text = "0"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox_Dezimal)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(241, 108)
        Me.GroupBox3.TabIndex = 28
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Dezimal"
        '
        'TextBox_Dezimal
        '
        Me.TextBox_Dezimal.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox_Dezimal.Font = New System.Drawing.Font("Microsoft Sans Serif", 54.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Dezimal.Location = New System.Drawing.Point(19, 19)
        Me.TextBox_Dezimal.Multiline = True
        Me.TextBox_Dezimal.Name = "TextBox_Dezimal"
        Me.TextBox_Dezimal.Size = New System.Drawing.Size(205, 76)
        Me.TextBox_Dezimal.TabIndex = 29
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(237, 21)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(190, 74)
        Me.Button3.TabIndex = 30
        Me.Button3.Text = "Berechne Binär"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button_Dezi)
        Me.GroupBox2.Location = New System.Drawing.Point(259, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(593, 108)
        Me.GroupBox2.TabIndex = 29
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Befehl"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FloralWhite
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(782, 27)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(20, 26)
        Me.TextBox1.TabIndex = 33
        Me.TextBox1.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(454, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Max Muster, XX0XXX"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(487, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(42, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "3/2015"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(474, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Freeware von"
        '
        'Binärrechner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(864, 256)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Binärrechner"
        Me.Text = "Binär- Rechner"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button64 As System.Windows.Forms.Button
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button256 As System.Windows.Forms.Button
    Friend WithEvents Button512 As System.Windows.Forms.Button
    Friend WithEvents Button1024 As System.Windows.Forms.Button
    Friend WithEvents Button2048 As System.Windows.Forms.Button
    Friend WithEvents Button_Dezi As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Dezimal As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox2048 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1024 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox512 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox256 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
