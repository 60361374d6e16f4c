<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.textBox1 = New System.Windows.Forms.TextBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButtonFemme = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHomme = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadioButtonNon = New System.Windows.Forms.RadioButton()
        Me.RadioButtonOui = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadioButtonMML = New System.Windows.Forms.RadioButton()
        Me.RadioButtonMGL = New System.Windows.Forms.RadioButton()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Bt_Annuler = New System.Windows.Forms.Button()
        Me.Bt_Valider = New System.Windows.Forms.Button()
        Me.Bt_Point = New System.Windows.Forms.Button()
        Me.Bt_CE = New System.Windows.Forms.Button()
        Me.Bt_C = New System.Windows.Forms.Button()
        Me.Bt_0 = New System.Windows.Forms.Button()
        Me.Bt_9 = New System.Windows.Forms.Button()
        Me.Bt_8 = New System.Windows.Forms.Button()
        Me.Bt_7 = New System.Windows.Forms.Button()
        Me.Bt_6 = New System.Windows.Forms.Button()
        Me.Bt_5 = New System.Windows.Forms.Button()
        Me.Bt_4 = New System.Windows.Forms.Button()
        Me.Bt_3 = New System.Windows.Forms.Button()
        Me.Bt_2 = New System.Windows.Forms.Button()
        Me.Bt_1 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'textBox1
        '
        Me.textBox1.Location = New System.Drawing.Point(152, 136)
        Me.textBox1.Name = "textBox1"
        Me.textBox1.Size = New System.Drawing.Size(56, 21)
        Me.textBox1.TabIndex = 2
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.label1.Location = New System.Drawing.Point(8, 136)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(136, 16)
        Me.label1.Text = "Créatinine sérique (mg/l) :"
        Me.label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox3.Location = New System.Drawing.Point(152, 200)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(80, 21)
        Me.TextBox3.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.Location = New System.Drawing.Point(8, 200)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 32)
        Me.Label3.Text = "Clairance de la créatinine :" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(mg/min/1.73" & _
        "m²)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(176, 240)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(56, 24)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Fermer"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Button2.Location = New System.Drawing.Point(112, 240)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 24)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "Calculer"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.RadioButtonFemme)
        Me.Panel1.Controls.Add(Me.RadioButtonHomme)
        Me.Panel1.Location = New System.Drawing.Point(0, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(240, 32)
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.Location = New System.Drawing.Point(24, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.Text = "Sexe :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonFemme
        '
        Me.RadioButtonFemme.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonFemme.Location = New System.Drawing.Point(152, 8)
        Me.RadioButtonFemme.Name = "RadioButtonFemme"
        Me.RadioButtonFemme.Size = New System.Drawing.Size(64, 20)
        Me.RadioButtonFemme.TabIndex = 1
        Me.RadioButtonFemme.TabStop = False
        Me.RadioButtonFemme.Text = "Femme"
        '
        'RadioButtonHomme
        '
        Me.RadioButtonHomme.Checked = True
        Me.RadioButtonHomme.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonHomme.Location = New System.Drawing.Point(88, 8)
        Me.RadioButtonHomme.Name = "RadioButtonHomme"
        Me.RadioButtonHomme.Size = New System.Drawing.Size(72, 20)
        Me.RadioButtonHomme.TabIndex = 0
        Me.RadioButtonHomme.Text = "Homme"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.RadioButtonNon)
        Me.Panel2.Controls.Add(Me.RadioButtonOui)
        Me.Panel2.Location = New System.Drawing.Point(0, 48)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(240, 32)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 16)
        Me.Label5.Text = "Afro-amér. :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonNon
        '
        Me.RadioButtonNon.Checked = True
        Me.RadioButtonNon.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonNon.Location = New System.Drawing.Point(152, 8)
        Me.RadioButtonNon.Name = "RadioButtonNon"
        Me.RadioButtonNon.Size = New System.Drawing.Size(48, 20)
        Me.RadioButtonNon.TabIndex = 3
        Me.RadioButtonNon.Text = "Non"
        '
        'RadioButtonOui
        '
        Me.RadioButtonOui.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonOui.Location = New System.Drawing.Point(88, 8)
        Me.RadioButtonOui.Name = "RadioButtonOui"
        Me.RadioButtonOui.Size = New System.Drawing.Size(48, 20)
        Me.RadioButtonOui.TabIndex = 2
        Me.RadioButtonOui.TabStop = False
        Me.RadioButtonOui.Text = "Oui"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.RadioButtonMML)
        Me.Panel3.Controls.Add(Me.RadioButtonMGL)
        Me.Panel3.Location = New System.Drawing.Point(0, 88)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(240, 32)
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.Location = New System.Drawing.Point(16, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.Text = "Unité CR :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'RadioButtonMML
        '
        Me.RadioButtonMML.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonMML.Location = New System.Drawing.Point(152, 8)
        Me.RadioButtonMML.Name = "RadioButtonMML"
        Me.RadioButtonMML.Size = New System.Drawing.Size(64, 20)
        Me.RadioButtonMML.TabIndex = 3
        Me.RadioButtonMML.TabStop = False
        Me.RadioButtonMML.Text = "μmol/l"
        '
        'RadioButtonMGL
        '
        Me.RadioButtonMGL.Checked = True
        Me.RadioButtonMGL.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonMGL.Location = New System.Drawing.Point(88, 8)
        Me.RadioButtonMGL.Name = "RadioButtonMGL"
        Me.RadioButtonMGL.Size = New System.Drawing.Size(48, 20)
        Me.RadioButtonMGL.TabIndex = 2
        Me.RadioButtonMGL.Text = "mg/l"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(216, 136)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(16, 20)
        Me.Button3.TabIndex = 17
        Me.Button3.Text = "..."
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(216, 168)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(16, 20)
        Me.Button4.TabIndex = 18
        Me.Button4.Text = "..."
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel4.Controls.Add(Me.TextBox4)
        Me.Panel4.Controls.Add(Me.Bt_Annuler)
        Me.Panel4.Controls.Add(Me.Bt_Valider)
        Me.Panel4.Controls.Add(Me.Bt_Point)
        Me.Panel4.Controls.Add(Me.Bt_CE)
        Me.Panel4.Controls.Add(Me.Bt_C)
        Me.Panel4.Controls.Add(Me.Bt_0)
        Me.Panel4.Controls.Add(Me.Bt_9)
        Me.Panel4.Controls.Add(Me.Bt_8)
        Me.Panel4.Controls.Add(Me.Bt_7)
        Me.Panel4.Controls.Add(Me.Bt_6)
        Me.Panel4.Controls.Add(Me.Bt_5)
        Me.Panel4.Controls.Add(Me.Bt_4)
        Me.Panel4.Controls.Add(Me.Bt_3)
        Me.Panel4.Controls.Add(Me.Bt_2)
        Me.Panel4.Controls.Add(Me.Bt_1)
        Me.Panel4.Location = New System.Drawing.Point(0, 128)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(240, 136)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(32, 8)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(184, 21)
        Me.TextBox4.TabIndex = 15
        '
        'Bt_Annuler
        '
        Me.Bt_Annuler.Location = New System.Drawing.Point(152, 104)
        Me.Bt_Annuler.Name = "Bt_Annuler"
        Me.Bt_Annuler.Size = New System.Drawing.Size(64, 24)
        Me.Bt_Annuler.TabIndex = 14
        Me.Bt_Annuler.Text = "Annuler"
        '
        'Bt_Valider
        '
        Me.Bt_Valider.Location = New System.Drawing.Point(80, 104)
        Me.Bt_Valider.Name = "Bt_Valider"
        Me.Bt_Valider.Size = New System.Drawing.Size(64, 24)
        Me.Bt_Valider.TabIndex = 13
        Me.Bt_Valider.Text = "Valider"
        '
        'Bt_Point
        '
        Me.Bt_Point.Location = New System.Drawing.Point(192, 72)
        Me.Bt_Point.Name = "Bt_Point"
        Me.Bt_Point.Size = New System.Drawing.Size(24, 24)
        Me.Bt_Point.TabIndex = 12
        Me.Bt_Point.Text = ","
        '
        'Bt_CE
        '
        Me.Bt_CE.Location = New System.Drawing.Point(32, 104)
        Me.Bt_CE.Name = "Bt_CE"
        Me.Bt_CE.Size = New System.Drawing.Size(24, 24)
        Me.Bt_CE.TabIndex = 11
        Me.Bt_CE.Text = "CE"
        Me.Bt_CE.Visible = False
        '
        'Bt_C
        '
        Me.Bt_C.Location = New System.Drawing.Point(192, 40)
        Me.Bt_C.Name = "Bt_C"
        Me.Bt_C.Size = New System.Drawing.Size(24, 24)
        Me.Bt_C.TabIndex = 10
        Me.Bt_C.Text = "Clr"
        '
        'Bt_0
        '
        Me.Bt_0.Location = New System.Drawing.Point(160, 72)
        Me.Bt_0.Name = "Bt_0"
        Me.Bt_0.Size = New System.Drawing.Size(24, 24)
        Me.Bt_0.TabIndex = 9
        Me.Bt_0.Text = "0"
        '
        'Bt_9
        '
        Me.Bt_9.Location = New System.Drawing.Point(128, 72)
        Me.Bt_9.Name = "Bt_9"
        Me.Bt_9.Size = New System.Drawing.Size(24, 24)
        Me.Bt_9.TabIndex = 8
        Me.Bt_9.Text = "9"
        '
        'Bt_8
        '
        Me.Bt_8.Location = New System.Drawing.Point(96, 72)
        Me.Bt_8.Name = "Bt_8"
        Me.Bt_8.Size = New System.Drawing.Size(24, 24)
        Me.Bt_8.TabIndex = 7
        Me.Bt_8.Text = "8"
        '
        'Bt_7
        '
        Me.Bt_7.Location = New System.Drawing.Point(64, 72)
        Me.Bt_7.Name = "Bt_7"
        Me.Bt_7.Size = New System.Drawing.Size(24, 24)
        Me.Bt_7.TabIndex = 6
        Me.Bt_7.Text = "7"
        '
        'Bt_6
        '
        Me.Bt_6.Location = New System.Drawing.Point(32, 72)
        Me.Bt_6.Name = "Bt_6"
        Me.Bt_6.Size = New System.Drawing.Size(24, 24)
        Me.Bt_6.TabIndex = 5
        Me.Bt_6.Text = "6"
        '
        'Bt_5
        '
        Me.Bt_5.Location = New System.Drawing.Point(160, 40)
        Me.Bt_5.Name = "Bt_5"
        Me.Bt_5.Size = New System.Drawing.Size(24, 24)
        Me.Bt_5.TabIndex = 4
        Me.Bt_5.Text = "5"
        '
        'Bt_4
        '
        Me.Bt_4.Location = New System.Drawing.Point(128, 40)
        Me.Bt_4.Name = "Bt_4"
        Me.Bt_4.Size = New System.Drawing.Size(24, 24)
        Me.Bt_4.TabIndex = 3
        Me.Bt_4.Text = "4"
        '
        'Bt_3
        '
        Me.Bt_3.Location = New System.Drawing.Point(96, 40)
        Me.Bt_3.Name = "Bt_3"
        Me.Bt_3.Size = New System.Drawing.Size(24, 24)
        Me.Bt_3.TabIndex = 2
        Me.Bt_3.Text = "3"
        '
        'Bt_2
        '
        Me.Bt_2.Location = New System.Drawing.Point(64, 40)
        Me.Bt_2.Name = "Bt_2"
        Me.Bt_2.Size = New System.Drawing.Size(24, 24)
        Me.Bt_2.TabIndex = 1
        Me.Bt_2.Text = "2"
        '
        'Bt_1
        '
        Me.Bt_1.Location = New System.Drawing.Point(32, 40)
        Me.Bt_1.Name = "Bt_1"
        Me.Bt_1.Size = New System.Drawing.Size(24, 24)
        Me.Bt_1.TabIndex = 0
        Me.Bt_1.Text = "1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(152, 168)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(56, 21)
        Me.TextBox2.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(40, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.Text = "Age (années) :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 240)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(104, 24)
        Me.LinkLabel1.TabIndex = 28
        Me.LinkLabel1.Text = "Association Quararia"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.textBox1)
        Me.Controls.Add(Me.label1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "Clairance rénale"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Private mainMenu1 As System.Windows.Forms.MainMenu
    Private WithEvents textBox1 As System.Windows.Forms.TextBox
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents TextBox3 As System.Windows.Forms.TextBox
    Private WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonFemme As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHomme As System.Windows.Forms.RadioButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonNon As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonOui As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMML As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonMGL As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Private WithEvents TextBox2 As System.Windows.Forms.TextBox
    Private WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Bt_Annuler As System.Windows.Forms.Button
    Friend WithEvents Bt_Valider As System.Windows.Forms.Button
    Friend WithEvents Bt_Point As System.Windows.Forms.Button
    Friend WithEvents Bt_CE As System.Windows.Forms.Button
    Friend WithEvents Bt_C As System.Windows.Forms.Button
    Friend WithEvents Bt_0 As System.Windows.Forms.Button
    Friend WithEvents Bt_9 As System.Windows.Forms.Button
    Friend WithEvents Bt_8 As System.Windows.Forms.Button
    Friend WithEvents Bt_7 As System.Windows.Forms.Button
    Friend WithEvents Bt_6 As System.Windows.Forms.Button
    Friend WithEvents Bt_5 As System.Windows.Forms.Button
    Friend WithEvents Bt_4 As System.Windows.Forms.Button
    Friend WithEvents Bt_3 As System.Windows.Forms.Button
    Friend WithEvents Bt_2 As System.Windows.Forms.Button
    Friend WithEvents Bt_1 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
