<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Die Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Zeichen = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Ungerade = New System.Windows.Forms.RadioButton
        Me.Gerade = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Vorne = New System.Windows.Forms.RadioButton
        Me.Hinten = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Invertiert = New System.Windows.Forms.RadioButton
        Me.NichtInvertiert = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DEZRAW = New System.Windows.Forms.Label
        Me.HEXRAW = New System.Windows.Forms.Label
        Me.BinRAW = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Dez = New System.Windows.Forms.Label
        Me.Hexx = New System.Windows.Forms.Label
        Me.Bin = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(53, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 42)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Buchstabe:"
        '
        'Zeichen
        '
        Me.Zeichen.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zeichen.Location = New System.Drawing.Point(100, 54)
        Me.Zeichen.MaxLength = 1
        Me.Zeichen.Name = "Zeichen"
        Me.Zeichen.Size = New System.Drawing.Size(100, 49)
        Me.Zeichen.TabIndex = 1
        Me.Zeichen.Text = "W"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Ungerade)
        Me.GroupBox1.Controls.Add(Me.Gerade)
        Me.GroupBox1.Location = New System.Drawing.Point(56, 119)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(193, 46)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parität:"
        '
        'Ungerade
        '
        Me.Ungerade.AutoSize = True
        Me.Ungerade.Location = New System.Drawing.Point(104, 19)
        Me.Ungerade.Name = "Ungerade"
        Me.Ungerade.Size = New System.Drawing.Size(72, 17)
        Me.Ungerade.TabIndex = 5
        Me.Ungerade.Text = "Ungerade"
        Me.Ungerade.UseVisualStyleBackColor = True
        '
        'Gerade
        '
        Me.Gerade.AutoSize = True
        Me.Gerade.Checked = True
        Me.Gerade.Location = New System.Drawing.Point(38, 19)
        Me.Gerade.Name = "Gerade"
        Me.Gerade.Size = New System.Drawing.Size(60, 17)
        Me.Gerade.TabIndex = 4
        Me.Gerade.TabStop = True
        Me.Gerade.Text = "Gerade"
        Me.Gerade.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Vorne)
        Me.GroupBox2.Controls.Add(Me.Hinten)
        Me.GroupBox2.Location = New System.Drawing.Point(56, 171)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(193, 46)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parität anhängen:"
        '
        'Vorne
        '
        Me.Vorne.AutoSize = True
        Me.Vorne.Location = New System.Drawing.Point(104, 19)
        Me.Vorne.Name = "Vorne"
        Me.Vorne.Size = New System.Drawing.Size(53, 17)
        Me.Vorne.TabIndex = 5
        Me.Vorne.Text = "Vorne"
        Me.Vorne.UseVisualStyleBackColor = True
        '
        'Hinten
        '
        Me.Hinten.AutoSize = True
        Me.Hinten.Checked = True
        Me.Hinten.Location = New System.Drawing.Point(38, 19)
        Me.Hinten.Name = "Hinten"
        Me.Hinten.Size = New System.Drawing.Size(56, 17)
        Me.Hinten.TabIndex = 4
        Me.Hinten.TabStop = True
        Me.Hinten.Text = "Hinten"
        Me.Hinten.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Invertiert)
        Me.GroupBox3.Controls.Add(Me.NichtInvertiert)
        Me.GroupBox3.Location = New System.Drawing.Point(56, 223)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(193, 46)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Invertieren ?"
        '
        'Invertiert
        '
        Me.Invertiert.AutoSize = True
        Me.Invertiert.Location = New System.Drawing.Point(104, 19)
        Me.Invertiert.Name = "Invertiert"
        Me.Invertiert.Size = New System.Drawing.Size(36, 17)
        Me.Invertiert.TabIndex = 5
        Me.Invertiert.Text = "Ja"
        Me.Invertiert.UseVisualStyleBackColor = True
        '
        'NichtInvertiert
        '
        Me.NichtInvertiert.AutoSize = True
        Me.NichtInvertiert.Checked = True
        Me.NichtInvertiert.Location = New System.Drawing.Point(38, 19)
        Me.NichtInvertiert.Name = "NichtInvertiert"
        Me.NichtInvertiert.Size = New System.Drawing.Size(47, 17)
        Me.NichtInvertiert.TabIndex = 4
        Me.NichtInvertiert.TabStop = True
        Me.NichtInvertiert.Text = "Nein"
        Me.NichtInvertiert.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DEZRAW)
        Me.GroupBox4.Controls.Add(Me.HEXRAW)
        Me.GroupBox4.Controls.Add(Me.BinRAW)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(312, 168)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Zeichen ohne Parität:"
        '
        'DEZRAW
        '
        Me.DEZRAW.AutoSize = True
        Me.DEZRAW.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DEZRAW.Location = New System.Drawing.Point(3, 114)
        Me.DEZRAW.Name = "DEZRAW"
        Me.DEZRAW.Size = New System.Drawing.Size(107, 42)
        Me.DEZRAW.TabIndex = 15
        Me.DEZRAW.Text = "DEZ:"
        '
        'HEXRAW
        '
        Me.HEXRAW.AutoSize = True
        Me.HEXRAW.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HEXRAW.Location = New System.Drawing.Point(3, 66)
        Me.HEXRAW.Name = "HEXRAW"
        Me.HEXRAW.Size = New System.Drawing.Size(109, 42)
        Me.HEXRAW.TabIndex = 14
        Me.HEXRAW.Text = "HEX:"
        '
        'BinRAW
        '
        Me.BinRAW.AutoSize = True
        Me.BinRAW.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BinRAW.Location = New System.Drawing.Point(7, 18)
        Me.BinRAW.Name = "BinRAW"
        Me.BinRAW.Size = New System.Drawing.Size(93, 42)
        Me.BinRAW.TabIndex = 13
        Me.BinRAW.Text = "BIN:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Dez)
        Me.GroupBox5.Controls.Add(Me.Hexx)
        Me.GroupBox5.Controls.Add(Me.Bin)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 449)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(312, 168)
        Me.GroupBox5.TabIndex = 14
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Zeichen mit Parität:"
        '
        'Dez
        '
        Me.Dez.AutoSize = True
        Me.Dez.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dez.Location = New System.Drawing.Point(3, 112)
        Me.Dez.Name = "Dez"
        Me.Dez.Size = New System.Drawing.Size(107, 42)
        Me.Dez.TabIndex = 12
        Me.Dez.Text = "DEZ:"
        '
        'Hexx
        '
        Me.Hexx.AutoSize = True
        Me.Hexx.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hexx.Location = New System.Drawing.Point(3, 64)
        Me.Hexx.Name = "Hexx"
        Me.Hexx.Size = New System.Drawing.Size(109, 42)
        Me.Hexx.TabIndex = 11
        Me.Hexx.Text = "HEX:"
        '
        'Bin
        '
        Me.Bin.AutoSize = True
        Me.Bin.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bin.Location = New System.Drawing.Point(7, 16)
        Me.Bin.Name = "Bin"
        Me.Bin.Size = New System.Drawing.Size(93, 42)
        Me.Bin.TabIndex = 10
        Me.Bin.Text = "BIN:"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(330, 621)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Zeichen)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "ASCII Übersetzung mit Parität"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Zeichen As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Ungerade As System.Windows.Forms.RadioButton
    Friend WithEvents Gerade As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Vorne As System.Windows.Forms.RadioButton
    Friend WithEvents Hinten As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Invertiert As System.Windows.Forms.RadioButton
    Friend WithEvents NichtInvertiert As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DEZRAW As System.Windows.Forms.Label
    Friend WithEvents HEXRAW As System.Windows.Forms.Label
    Friend WithEvents BinRAW As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Dez As System.Windows.Forms.Label
    Friend WithEvents Hexx As System.Windows.Forms.Label
    Friend WithEvents Bin As System.Windows.Forms.Label

End Class
