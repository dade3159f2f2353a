''' <summary>
''' Settings dialog for the labels and units of four blood count measures, plus two output choices:
''' rounding (rndonedp) and sentence versus list output (Sentenceout). On load it moves to
''' Cellcountermain's location, disables that form, and fills its controls from My.Settings through
''' loadvariables. Button1 copies the controls back into My.Settings with updateinivar, then calls
''' loadinternalvar and UpdateVar on Cellcountermain. Button3 restores default text and radio
''' choices on screen only. Button2 re-enables the main form and closes the dialog.
''' </summary>
Public Class Form2
    Dim copyright As String

    ''' <summary>
    ''' This changes only the controls; nothing reaches My.Settings until Button1 is clicked.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox1.Text = "Haemoglobin"
        TextBox5.Text = "g/dL"
        TextBox2.Text = "Mean Corpuscular Volume"
        TextBox6.Text = "fL"
        TextBox3.Text = "White blood cells"
        TextBox7.Text = "x 10^9/L"
        TextBox4.Text = "Platelets"
        TextBox8.Text = "x 10^9/L"
        ' The defaults select intradio and sentenceradio, which updateinivar saves as rndonedp
        ' False and Sentenceout True.
        intradio.Checked = True
        sentenceradio.Checked = True
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Sub updateinivar()
        My.Settings.hblb = TextBox1.Text
        My.Settings.hbunit = TextBox5.Text
        My.Settings.mcvlb = TextBox2.Text
        My.Settings.mcvunit = TextBox6.Text
        My.Settings.wbclb = TextBox3.Text
        My.Settings.wbcunit = TextBox7.Text
        My.Settings.pltlb = TextBox4.Text
        My.Settings.pltunit = TextBox8.Text

        ' If neither radio button in a pair is checked, its setting keeps its previous value.
        If dpradio.Checked = True Then
            My.Settings.rndonedp = True
        ElseIf intradio.Checked = True Then
            My.Settings.rndonedp = False
        End If

        If sentenceradio.Checked = True Then
            My.Settings.Sentenceout = True
        ElseIf Listradio.Checked = True Then
            My.Settings.Sentenceout = False
        End If
    End Sub

    Sub loadvariables()


        TextBox1.Text = My.Settings.hblb
        TextBox5.Text = My.Settings.hbunit
        TextBox2.Text = My.Settings.mcvlb
        TextBox6.Text = My.Settings.mcvunit
        TextBox3.Text = My.Settings.wbclb
        TextBox7.Text = My.Settings.wbcunit
        TextBox4.Text = My.Settings.pltlb
        TextBox8.Text = My.Settings.pltunit

        ' Any value other than True falls to intradio, so each load checks one rounding choice.
        If My.Settings.rndonedp = True Then
            dpradio.Checked = True
        Else : intradio.Checked = True
        End If
        ' True checks sentenceradio and False checks Listradio, so a saved Sentenceout maps
        ' straight back to the radio pair.
        If My.Settings.Sentenceout = True Then
            sentenceradio.Checked = True
        ElseIf My.Settings.Sentenceout = False Then
            Listradio.Checked = True
        End If
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Location = Cellcountermain.Location
        ' The main form stays disabled while this dialog is open; Button2 is the handler here that
        ' enables it again.
        Cellcountermain.Enabled = False

        loadvariables()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("mailto:author@mail.example")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Cellcountermain.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Settings are written first so the Cellcountermain calls that follow run after
        ' My.Settings holds this dialog's values.
        updateinivar()
        Cellcountermain.loadinternalvar()
        Cellcountermain.UpdateVar()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles intradio.CheckedChanged

    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dpradio.CheckedChanged

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton1_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sentenceradio.CheckedChanged

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Process.Start("https://sourceforge.net/projects/haematology-cell-counter-v1-0/")
    End Sub
End Class
