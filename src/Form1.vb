''' <summary>
''' A renal clearance calculator: the calculate button reads serum creatinine and age, applies a
''' power-law equation adjusted for sex, the creatinine unit and an ethnicity factor, and shows the
''' result rounded to three decimals. Every input handler empties the result box, so a shown value
''' always matches the current inputs. An on-screen keypad panel builds a number in a scratch box;
''' two buttons open it and set which input field confirming will fill, through the booCR and booAge
''' flags.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Returns silently while either field is empty. Text that does not parse makes CDbl or CInt
    ''' throw, and the Catch shows a warning instead.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If textBox1.Text = "" Then
            Exit Sub
        End If

        If TextBox2.Text = "" Then
            Exit Sub
        End If

        Try
            Dim intAge As Integer

            Dim doublSexe As Double
            Dim doublCreatinine As Double
            Dim doublClairance As Double

            If RadioButtonHomme.Checked = True Then
                doublSexe = 1.0
            Else
                ' Sex multiplier: 1.0 for the man button, 0.742 otherwise.
                doublSexe = 0.742
            End If

            doublCreatinine = CDbl(textBox1.Text)

            ' CInt rounds a fractional age typed with the keypad comma rather than rejecting it.
            intAge = CInt(TextBox2.Text)

            ' Creatinine is brought to mg/dl before the power is applied: mg/l divides by 10 and
            ' µmol/l by 88.4. Example: man, 10 mg/l, age 50, factor off gives 186.3 × 1 × 1 ×
            ' 50^-0.203 ≈ 84.21. A zero creatinine or age yields positive infinity in Double
            ' arithmetic, not an exception.
            If RadioButtonMGL.Checked = True Then
                doublClairance = 186.3 * doublSexe * ((doublCreatinine / 10) ^ (-1.154)) * (intAge ^ (-0.203))
            Else
                doublClairance = 186.3 * doublSexe * ((doublCreatinine / 88.4) ^ (-1.154)) * (intAge ^ (-0.203))
            End If

            ' The 1.21 factor is applied after the unit branch, so it scales either result.
            If RadioButtonOui.Checked = True Then
                doublClairance = doublClairance * 1.21
            End If

            TextBox3.Text = CStr(Math.Round(doublClairance, 3))

        Catch ex As Exception
            MessageBox.Show("Une erreur est survenue : " & ex.Message, "Erreur", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the five below it clear the result so a change to any input invalidates the
    ''' last calculation.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textBox1.TextChanged
        TextBox3.Text = ""
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        TextBox3.Text = ""
    End Sub

    Private Sub RadioButtonFemme_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonFemme.CheckedChanged
        TextBox3.Text = ""
    End Sub

    Private Sub RadioButtonHomme_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonHomme.CheckedChanged
        TextBox3.Text = ""
    End Sub

    Private Sub RadioButtonOui_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonOui.CheckedChanged
        TextBox3.Text = ""
    End Sub

    Private Sub RadioButtonNon_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonNon.CheckedChanged
        TextBox3.Text = ""
    End Sub
    ''' <summary>
    ''' Tell Bt_Valider which field receives the keypad value: booCR selects the creatinine box, and
    ''' anything else selects the age box.
    ''' </summary>
    Public booCR, booAge As Boolean
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The keypad stays hidden until Button3 or Button4 opens it.
        Panel4.Visible = False
        booCR = False
        booAge = False
    End Sub

    Private Sub RadioButtonMGL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMGL.Click
        ' Only the label and the result change; the entered number is kept and is read in the new
        ' unit at the next calculation.
        label1.Text = "Créatinine sérique (mg/l) :"
        TextBox3.Text = ""
    End Sub

    Private Sub RadioButtonMML_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonMML.Click
        label1.Text = "Créatinine sérique (μmol/l) :"
        TextBox3.Text = ""
    End Sub

    ''' <summary>
    ''' Opens the keypad for creatinine with an empty scratch box.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox4.Text = ""
        Panel4.Visible = True
        booCR = True
        booAge = False

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        TextBox4.Text = ""
        Panel4.Visible = True
        booCR = False
        booAge = True
    End Sub

    ''' <summary>
    ''' Copying into the target box raises its TextChanged, which also clears the result.
    ''' </summary>
    Private Sub Bt_Valider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Valider.Click
        Panel4.Visible = False

        If booCR = True Then
            textBox1.Text = TextBox4.Text
        Else
            TextBox2.Text = TextBox4.Text
        End If

    End Sub

    ''' <summary>
    ''' Closes without copying; the scratch text stays until the keypad is reopened.
    ''' </summary>
    Private Sub Bt_Annuler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Annuler.Click
        Panel4.Visible = False
    End Sub

    Private Sub Bt_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_1.Click
        TextBox4.Text = TextBox4.Text & "1"
    End Sub

    Private Sub Bt_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_2.Click
        TextBox4.Text = TextBox4.Text & "2"
    End Sub

    Private Sub Bt_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_3.Click
        TextBox4.Text = TextBox4.Text & "3"
    End Sub

    Private Sub Bt_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_4.Click
        TextBox4.Text = TextBox4.Text & "4"
    End Sub

    Private Sub Bt_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_5.Click
        TextBox4.Text = TextBox4.Text & "5"
    End Sub

    Private Sub Bt_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_6.Click
        TextBox4.Text = TextBox4.Text & "6"
    End Sub

    Private Sub Bt_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_7.Click
        TextBox4.Text = TextBox4.Text & "7"
    End Sub

    Private Sub Bt_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_8.Click
        TextBox4.Text = TextBox4.Text & "8"
    End Sub

    Private Sub Bt_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_9.Click
        TextBox4.Text = TextBox4.Text & "9"
    End Sub

    Private Sub Bt_0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_0.Click
        TextBox4.Text = TextBox4.Text & "0"
    End Sub

    ''' <summary>
    ''' Appends a comma as the decimal separator; CDbl parses it according to the current culture.
    ''' </summary>
    Private Sub Bt_Point_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Point.Click
        TextBox4.Text = TextBox4.Text & ","
    End Sub

    Private Sub Bt_C_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_C.Click
        TextBox4.Text = ""
    End Sub

    Private Sub LinkLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        Try
            ' Starting a process with a URL as its file name lets the shell open it in the default
            ' browser. Close only releases this Process object's resources and leaves the browser
            ' running.
            Dim objProcess As New Process()
            objProcess.StartInfo.FileName = "http://www.association.example/"
            objProcess.Start()
            objProcess.Close()
        Catch ex As Exception
            MessageBox.Show("Une erreur est survenue : " & ex.Message)
        End Try
    End Sub

End Class
