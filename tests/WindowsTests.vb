' The main window and Preferences as the program joins them, through the default instances of
' My.Forms. My.Settings is never saved here, and Dispose reloads it as it was stored.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class WindowsTests
    Implements IDisposable

    ' Form2's TextBox1 to TextBox8, in order.
    Private Shared ReadOnly names() As String = {"hblb", "mcvlb", "wbclb", "pltlb", "hbunit", "mcvunit", "wbcunit", "pltunit"}
    ''' <summary>
    ''' Must stay in the same order as names, since store and the asserts pair them by index.
    ''' </summary>
    Private Shared ReadOnly stored() As String = {"Hb", "MCV", "WBC", "Plt", "g/dL", "fL", "G/L", "x10^9/L"}

    ''' <summary>
    ''' Writes only the in-memory settings; nothing is saved, and Dispose's Reload discards these
    ''' values.
    ''' </summary>
    Private Sub store(ByVal dp As Boolean, ByVal sentence As Boolean)
        For i = 0 To 7
            My.Settings(names(i)) = stored(i)
        Next
        My.Settings.rndonedp = dp
        My.Settings.Sentenceout = sentence
    End Sub

    Private Function openmain() As Cellcountermain
        ' Show raises Load, which copies My.Settings into the form, so store must run before this
        ' call.
        My.Forms.Cellcountermain.Show()
        Return My.Forms.Cellcountermain
    End Function

    Private Function openpreferences(ByVal m As Cellcountermain) As Form2
        ' Goes through the main window's own Button1_Click, which shows Form2's default instance,
        ' the same object returned below.
        m.Button1.PerformClick()
        Return My.Forms.Form2
    End Function

    ''' <summary>
    ''' Tests share default form instances and My.Settings, which is why the assembly disables
    ''' parallel runs.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Assigning Nothing to a My.Forms default instance disposes it, so the next test gets
        ' fresh forms.
        My.Forms.Form2 = Nothing
        My.Forms.Cellcountermain = Nothing
        My.Settings.Reload()
    End Sub

    <Fact>
    Public Sub PreferencesOpensWithStoredSettingsAndDisablesMain()
        store(True, False)
        Dim m = openmain()
        Dim p = openpreferences(m)
        Assert.True(p.Visible)
        Assert.False(m.Enabled)
        For i = 0 To 7
            Assert.Equal(stored(i), p.Controls("TextBox" & (i + 1)).Text)
        Next
        Assert.True(p.dpradio.Checked)
        Assert.True(p.Listradio.Checked)
    End Sub

    <Fact>
    Public Sub DefaultRefillsTheDefaultsWithoutSaving()
        store(True, False)
        Dim p = openpreferences(openmain())
        p.Button3.PerformClick()
        For i = 0 To 7
            ' DefaultValue is the setting's default kept as a string, so it compares directly with
            ' the box text.
            Assert.Equal(My.Settings.Properties(names(i)).DefaultValue, p.Controls("TextBox" & (i + 1)).Text)
            Assert.Equal(stored(i), My.Settings(names(i)))
        Next
        Assert.True(p.intradio.Checked)
        Assert.True(p.sentenceradio.Checked)
        Assert.True(My.Settings.rndonedp)
        Assert.False(My.Settings.Sentenceout)
    End Sub

    <Fact>
    Public Sub SaveSettingsStoresThemAndTheMainWindowFollows()
        store(False, True)
        Dim m = openmain()
        ' Typed before Preferences opens; the report is expected to reflect the newly saved format
        ' afterwards.
        m.TextBox1.Text = "12.34"
        m.TextBox4.Text = "250"
        Dim p = openpreferences(m)
        p.TextBox1.Text = "Haemoglobin"
        p.dpradio.Checked = True
        p.Listradio.Checked = True
        p.Button1.PerformClick()
        Assert.Equal("Haemoglobin", My.Settings.hblb)
        Assert.True(My.Settings.rndonedp)
        Assert.False(My.Settings.Sentenceout)
        Assert.Equal("Haemoglobin (g/dL)", m.Label1.Text)
        ' With rndonedp True and list mode, 12.34 becomes "12.3" and 250 becomes "250.0". The
        ' empty TextBox2 and TextBox3 are left out, and the lines are joined by NewLine.
        Assert.Equal("Haemoglobin: 12.3 g/dL" & Environment.NewLine & "Plt: 250.0 x10^9/L", m.TextBox5.Text)
    End Sub

    <Fact>
    Public Sub CloseEnablesTheMainWindowAgain()
        Dim m = openmain()
        Dim p = openpreferences(m)
        p.Button2.PerformClick()
        Assert.True(m.Enabled)
        Assert.True(p.IsDisposed)
    End Sub

    <Fact>
    Public Sub ReportLeavesOutBoxesWithoutANumber()
        store(False, True)
        Dim m = openmain()
        m.TextBox1.Text = "12.34"
        m.TextBox3.Text = "n/a"
        m.TextBox4.Text = "249.96"
        ' Under whole-number sentence format, 12.34 gives "12", "n/a" is skipped and 249.96 rounds
        ' to "250". The parts are joined with ", " and closed with ".".
        Assert.Equal("Hb 12 g/dL, Plt 250 x10^9/L.", m.TextBox5.Text)
    End Sub
End Class
