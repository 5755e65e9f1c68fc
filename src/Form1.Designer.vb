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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TBteta = New System.Windows.Forms.TextBox
        Me.TBw2 = New System.Windows.Forms.TextBox
        Me.TBw1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TBy2 = New System.Windows.Forms.TextBox
        Me.TBx2 = New System.Windows.Forms.TextBox
        Me.TBy1 = New System.Windows.Forms.TextBox
        Me.TBx1 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RBuni = New System.Windows.Forms.RadioButton
        Me.RBbi = New System.Windows.Forms.RadioButton
        Me.LabelWart = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.TBwspY = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TBwspX = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TBprzedY = New System.Windows.Forms.TextBox
        Me.TBprzedX = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RBpunktowy = New System.Windows.Forms.RadioButton
        Me.RBliniowy = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TBskokX = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TBskokY = New System.Windows.Forms.TextBox
        Me.RBsig = New System.Windows.Forms.RadioButton
        Me.RBdys = New System.Windows.Forms.RadioButton
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TBteta)
        Me.GroupBox1.Controls.Add(Me.TBw2)
        Me.GroupBox1.Controls.Add(Me.TBw1)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(165, 100)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parametry"
        '
        'TBteta
        '
        Me.TBteta.Location = New System.Drawing.Point(42, 65)
        Me.TBteta.Name = "TBteta"
        Me.TBteta.Size = New System.Drawing.Size(32, 20)
        Me.TBteta.TabIndex = 2
        Me.TBteta.Text = "-2"
        '
        'TBw2
        '
        Me.TBw2.Location = New System.Drawing.Point(42, 42)
        Me.TBw2.Name = "TBw2"
        Me.TBw2.Size = New System.Drawing.Size(32, 20)
        Me.TBw2.TabIndex = 2
        Me.TBw2.Text = "1"
        '
        'TBw1
        '
        Me.TBw1.Location = New System.Drawing.Point(42, 20)
        Me.TBw1.Name = "TBw1"
        Me.TBw1.Size = New System.Drawing.Size(32, 20)
        Me.TBw1.TabIndex = 2
        Me.TBw1.Text = "5"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(80, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 45)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Pokaz funkcje"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Teta"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(24, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "W2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "W1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.TBy2)
        Me.GroupBox2.Controls.Add(Me.TBx2)
        Me.GroupBox2.Controls.Add(Me.TBy1)
        Me.GroupBox2.Controls.Add(Me.TBx1)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(183, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(238, 100)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Dwa punkty"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(91, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Y"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "p2"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 13)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "p1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(92, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Y"
        '
        'TBy2
        '
        Me.TBy2.Location = New System.Drawing.Point(109, 56)
        Me.TBy2.Name = "TBy2"
        Me.TBy2.Size = New System.Drawing.Size(31, 20)
        Me.TBy2.TabIndex = 2
        Me.TBy2.Text = "7"
        '
        'TBx2
        '
        Me.TBx2.Location = New System.Drawing.Point(49, 56)
        Me.TBx2.Name = "TBx2"
        Me.TBx2.Size = New System.Drawing.Size(31, 20)
        Me.TBx2.TabIndex = 2
        Me.TBx2.Text = "-1"
        '
        'TBy1
        '
        Me.TBy1.Location = New System.Drawing.Point(110, 24)
        Me.TBy1.Name = "TBy1"
        Me.TBy1.Size = New System.Drawing.Size(30, 20)
        Me.TBy1.TabIndex = 2
        Me.TBy1.Text = "2"
        '
        'TBx1
        '
        Me.TBx1.Location = New System.Drawing.Point(49, 24)
        Me.TBx1.Name = "TBx1"
        Me.TBx1.Size = New System.Drawing.Size(31, 20)
        Me.TBx1.TabIndex = 2
        Me.TBx1.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(29, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "X"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(156, 27)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 45)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Pokaz funkcje"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "X"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Controls.Add(Me.LabelWart)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.TBwspY)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.TBwspX)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 224)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(409, 115)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Funkcja aktywacji"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(238, 92)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(145, 13)
        Me.Label17.TabIndex = 4
        Me.Label17.Text = "Wybierz współrzędne punktu"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RBuni)
        Me.GroupBox4.Controls.Add(Me.RBbi)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 19)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(97, 75)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Rodzaj funkcji"
        '
        'RBuni
        '
        Me.RBuni.AutoSize = True
        Me.RBuni.Checked = True
        Me.RBuni.Location = New System.Drawing.Point(6, 19)
        Me.RBuni.Name = "RBuni"
        Me.RBuni.Size = New System.Drawing.Size(76, 17)
        Me.RBuni.TabIndex = 0
        Me.RBuni.TabStop = True
        Me.RBuni.Text = "Unipolarna"
        Me.RBuni.UseVisualStyleBackColor = True
        '
        'RBbi
        '
        Me.RBbi.AutoSize = True
        Me.RBbi.Location = New System.Drawing.Point(6, 42)
        Me.RBbi.Name = "RBbi"
        Me.RBbi.Size = New System.Drawing.Size(69, 17)
        Me.RBbi.TabIndex = 0
        Me.RBbi.Text = "Bipolarna"
        Me.RBbi.UseVisualStyleBackColor = True
        '
        'LabelWart
        '
        Me.LabelWart.AutoSize = True
        Me.LabelWart.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWart.Location = New System.Drawing.Point(309, 27)
        Me.LabelWart.Name = "LabelWart"
        Me.LabelWart.Size = New System.Drawing.Size(74, 23)
        Me.LabelWart.TabIndex = 0
        Me.LabelWart.Text = "wartosc"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(316, 72)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(12, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "y"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(228, 19)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 45)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Wylicz wartosc"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TBwspY
        '
        Me.TBwspY.Location = New System.Drawing.Point(334, 69)
        Me.TBwspY.Name = "TBwspY"
        Me.TBwspY.Size = New System.Drawing.Size(25, 20)
        Me.TBwspY.TabIndex = 2
        Me.TBwspY.Text = "1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(248, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(12, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "x"
        '
        'TBwspX
        '
        Me.TBwspX.Location = New System.Drawing.Point(266, 69)
        Me.TBwspX.Name = "TBwspX"
        Me.TBwspX.Size = New System.Drawing.Size(25, 20)
        Me.TBwspX.TabIndex = 2
        Me.TBwspX.Text = "0"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.TBprzedY)
        Me.GroupBox6.Controls.Add(Me.TBprzedX)
        Me.GroupBox6.Location = New System.Drawing.Point(75, 118)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(92, 100)
        Me.GroupBox6.TabIndex = 3
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Przedzialka"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(25, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "osY"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(25, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "osX"
        '
        'TBprzedY
        '
        Me.TBprzedY.Location = New System.Drawing.Point(36, 58)
        Me.TBprzedY.Name = "TBprzedY"
        Me.TBprzedY.Size = New System.Drawing.Size(33, 20)
        Me.TBprzedY.TabIndex = 2
        Me.TBprzedY.Text = "10"
        '
        'TBprzedX
        '
        Me.TBprzedX.Location = New System.Drawing.Point(36, 24)
        Me.TBprzedX.Name = "TBprzedX"
        Me.TBprzedX.Size = New System.Drawing.Size(33, 20)
        Me.TBprzedX.TabIndex = 2
        Me.TBprzedX.Text = "10"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RBpunktowy)
        Me.GroupBox7.Controls.Add(Me.RBliniowy)
        Me.GroupBox7.Location = New System.Drawing.Point(172, 118)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(107, 100)
        Me.GroupBox7.TabIndex = 4
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Rodzaj wykresu"
        '
        'RBpunktowy
        '
        Me.RBpunktowy.AutoSize = True
        Me.RBpunktowy.Location = New System.Drawing.Point(15, 50)
        Me.RBpunktowy.Name = "RBpunktowy"
        Me.RBpunktowy.Size = New System.Drawing.Size(72, 17)
        Me.RBpunktowy.TabIndex = 0
        Me.RBpunktowy.Text = "Punktowy"
        Me.RBpunktowy.UseVisualStyleBackColor = True
        '
        'RBliniowy
        '
        Me.RBliniowy.AutoSize = True
        Me.RBliniowy.Checked = True
        Me.RBliniowy.Location = New System.Drawing.Point(15, 27)
        Me.RBliniowy.Name = "RBliniowy"
        Me.RBliniowy.Size = New System.Drawing.Size(60, 17)
        Me.RBliniowy.TabIndex = 0
        Me.RBliniowy.TabStop = True
        Me.RBliniowy.Text = "Liniowy"
        Me.RBliniowy.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label16)
        Me.GroupBox8.Controls.Add(Me.TBskokX)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.TBskokY)
        Me.GroupBox8.Location = New System.Drawing.Point(285, 118)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(75, 100)
        Me.GroupBox8.TabIndex = 5
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Skok co"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(5, 64)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(25, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "osY"
        '
        'TBskokX
        '
        Me.TBskokX.Location = New System.Drawing.Point(35, 27)
        Me.TBskokX.Name = "TBskokX"
        Me.TBskokX.Size = New System.Drawing.Size(33, 20)
        Me.TBskokX.TabIndex = 2
        Me.TBskokX.Text = "1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(25, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "osX"
        '
        'TBskokY
        '
        Me.TBskokY.Location = New System.Drawing.Point(35, 61)
        Me.TBskokY.Name = "TBskokY"
        Me.TBskokY.Size = New System.Drawing.Size(33, 20)
        Me.TBskokY.TabIndex = 2
        Me.TBskokY.Text = "1"
        '
        'RBsig
        '
        Me.RBsig.AutoSize = True
        Me.RBsig.Location = New System.Drawing.Point(5, 19)
        Me.RBsig.Name = "RBsig"
        Me.RBsig.Size = New System.Drawing.Size(82, 17)
        Me.RBsig.TabIndex = 1
        Me.RBsig.TabStop = True
        Me.RBsig.Text = "Sigmoidalna"
        Me.RBsig.UseVisualStyleBackColor = True
        '
        'RBdys
        '
        Me.RBdys.AutoSize = True
        Me.RBdys.Checked = True
        Me.RBdys.Location = New System.Drawing.Point(6, 42)
        Me.RBdys.Name = "RBdys"
        Me.RBdys.Size = New System.Drawing.Size(73, 17)
        Me.RBdys.TabIndex = 2
        Me.RBdys.TabStop = True
        Me.RBdys.Text = "Dyskretna"
        Me.RBdys.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RBdys)
        Me.GroupBox5.Controls.Add(Me.RBsig)
        Me.GroupBox5.Location = New System.Drawing.Point(109, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(105, 75)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Rodzaj"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(426, 351)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "Form1"
        Me.Text = "Okno wyboru"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TBw1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TBteta As System.Windows.Forms.TextBox
    Friend WithEvents TBw2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TBy2 As System.Windows.Forms.TextBox
    Friend WithEvents TBx2 As System.Windows.Forms.TextBox
    Friend WithEvents TBy1 As System.Windows.Forms.TextBox
    Friend WithEvents TBx1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RBbi As System.Windows.Forms.RadioButton
    Friend WithEvents LabelWart As System.Windows.Forms.Label
    Friend WithEvents RBuni As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TBwspY As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TBwspX As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TBprzedY As System.Windows.Forms.TextBox
    Friend WithEvents TBprzedX As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RBpunktowy As System.Windows.Forms.RadioButton
    Friend WithEvents RBliniowy As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TBskokX As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TBskokY As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RBdys As System.Windows.Forms.RadioButton
    Friend WithEvents RBsig As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
End Class
