''' <summary>
''' Keeps a blood-count report in TextBox5 in step with the numbers typed into TextBox1 to TextBox4.
''' On load, loadinternalvar copies the four labels, four units and two format switches from
''' My.Settings into fields. UpdateVar then builds the labels and the report from those fields. Each
''' text change in the four boxes calls UpdateVar again, so the fields change only when
''' loadinternalvar runs. Button1 opens Form2.
''' </summary>
Public Class Cellcountermain
    Dim hblb, hbunit, mcvlb, mcvunit, wbclb, wbcunit, pltlb, pltunit As String
    Dim rndonedp, Sentenceout As Boolean

    Private Sub Cellcountermain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' UpdateVar reads the fields, so they must be filled first, or the labels come out as just
        ' " ()".
        loadinternalvar()
        UpdateVar()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form2.Show()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged
        UpdateVar()
    End Sub

    Sub loadinternalvar()
        hblb = My.Settings.hblb
        hbunit = My.Settings.hbunit
        mcvlb = My.Settings.mcvlb
        mcvunit = My.Settings.mcvunit
        wbclb = My.Settings.wbclb
        wbcunit = My.Settings.wbcunit
        pltlb = My.Settings.pltlb
        pltunit = My.Settings.pltunit
        rndonedp = My.Settings.rndonedp
        Sentenceout = My.Settings.Sentenceout
    End Sub

    ''' <summary>
    ''' Shows the labels and units held by loadinternalvar and rebuilds the report from the values
    ''' typed; a box that holds no number is left out.
    ''' </summary>
    Sub UpdateVar()
        Label1.Text = hblb & " (" & hbunit & ")"
        Label2.Text = mcvlb & " (" & mcvunit & ")"
        Label3.Text = wbclb & " (" & wbcunit & ")"
        Label4.Text = pltlb & " (" & pltunit & ")"

        Dim parts As New List(Of String)
        addpart(parts, TextBox1.Text, hblb, hbunit)
        addpart(parts, TextBox2.Text, mcvlb, mcvunit)
        addpart(parts, TextBox3.Text, wbclb, wbcunit)
        addpart(parts, TextBox4.Text, pltlb, pltunit)

        If Sentenceout = True Then
            ' With no parts, sentence mode gives empty text rather than a lone "."; two parts
            ' give, for example, "Hb 12 g/dL, Plt 250 x10^9/L."
            TextBox5.Text = If(parts.Count = 0, "", String.Join(", ", parts) & ".")
        Else
            TextBox5.Text = String.Join(Environment.NewLine, parts)
        End If
    End Sub

    Private Sub addpart(ByVal parts As List(Of String), ByVal typed As String, ByVal lb As String, ByVal unit As String)
        Dim value As Double
        ' TryParse uses the current culture, and a blank or non-numeric box such as "n/a" adds
        ' nothing.
        If Not Double.TryParse(typed, value) Then Return
        ' Sentence mode joins the label with a space and list mode with ": ". "0.0" rounds to one
        ' decimal and "0" to a whole number, so 12.34 gives "12.3" or "12", and 249.96 under "0"
        ' gives "250".
        parts.Add(lb & If(Sentenceout, " ", ": ") & value.ToString(If(rndonedp, "0.0", "0")) & " " & unit)
    End Sub
End Class
