Imports System.Globalization
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports WindowsApplication1
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the form as the program does: Show() runs its Load handler, then its own menu items,
''' buttons and answer box are used and what it shows is read back.
''' </summary>
Public Class TraduttoreTests

    ''' <summary>
    ''' Every test opens its form here and disposes it through Using, so each test starts from the
    ''' state the Load handler leaves and no form outlives its test.
    ''' </summary>
    Private Shared Function Apri() As Traduttore
        Dim f As New Traduttore()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Looks up a private instance field of the form by name; GetField returns Nothing for a name
    ''' that does not exist, and the GetValue or SetValue call that follows then throws.
    ''' </summary>
    Private Shared Function Campo(nome As String) As FieldInfo
        Return GetType(Traduttore).GetField(nome, BindingFlags.NonPublic Or BindingFlags.Instance)
    End Function

    ''' <summary>Types the answer one letter at a time, as the learner does.</summary>
    Private Shared Sub Scrivi(f As Traduttore, testo As String)
        ' Each assignment sets a longer prefix, so the form reacts once per letter: "OTTO" becomes
        ' "O", "OT", "OTT", then "OTTO". An empty string sets nothing.
        For i = 1 To testo.Length
            f.Txt_Lettere.Text = testo.Substring(0, i)
        Next
    End Sub

    <Fact>
    Public Sub Start_ShowsTheFirstState()
        Using f = Apri()
            Assert.Equal("9", f.Lbl_Limite.Text)
            Assert.Equal("Guidato", f.Lbl_Guida.Text)
            Assert.Equal("PREMI NUOVO PER INIZIARE", f.Lbl_Nuovo.Text)
            Assert.False(f.Btn_Soluzione.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Nuovo_DrawsAndSpellsWithinEachLimit()
        Using f = Apri()
            ' Each tuple holds a level's menu item, the limit its label should show, and the
            ' lowest and highest number the level may draw.
            Dim livelli = {
                Tuple.Create(f.Mnu_Unita, "9", 1, 9),
                Tuple.Create(f.Mnu_Decine, "99", 10, 99),
                Tuple.Create(f.Mnu_Centinaia, "999", 100, 999),
                Tuple.Create(f.Mnu_Migliaia, "9.999", 1000, 9999),
                Tuple.Create(f.Mnu_DecineMigliaia, "99.999", 10000, 99999),
                Tuple.Create(f.Mnu_CentinaiaMigliaia, "999.999", 100000, 999999)}
            For Each l In livelli
                ' Btn_Nuovo is clicked before the level is chosen, so the menu item is what must
                ' clear the number and the spelling and bring back the start prompt.
                f.Btn_Nuovo.PerformClick()
                l.Item1.PerformClick()
                Assert.Equal(l.Item2, f.Lbl_Limite.Text)
                Assert.Equal("", f.Txt_Numero.Text)
                Assert.Equal("", f.Lbl_Traduzione.Text)
                Assert.Equal("PREMI NUOVO PER INIZIARE", f.Lbl_Nuovo.Text)

                f.Btn_Nuovo.PerformClick()
                ' AllowThousands with the current culture lets a number shown with group
                ' separators parse back to its value.
                Dim n = Integer.Parse(f.Txt_Numero.Text, NumberStyles.AllowThousands, CultureInfo.CurrentCulture)
                Assert.InRange(n, l.Item3, l.Item4)
                Assert.NotEqual("", f.Lbl_Traduzione.Text)
                ' The draw's bounds: the lowest and the highest value of the level can both come.
                Assert.Equal(l.Item3, CInt(Campo("Minimo").GetValue(f)))
                ' Limite is one above the highest value, an exclusive upper bound: the 99 level
                ' keeps Minimo 10 and Limite 100.
                Assert.Equal(l.Item4 + 1, CInt(Campo("Limite").GetValue(f)))
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Pins Numero, resets the fields as Btn_Nuovo_Click does, and runs the routine that
    ''' Btn_Nuovo_Click calls for the number's level.
    ''' </summary>
    Private Shared Function Compila(f As Traduttore, numero As Integer) As String
        ' Picks the routine by digit count: 58347 has 5 digits, so index 4 gives
        ' CompilaDecineMigliaia. Only 1 to 999999 fit the six entries; a negative or longer number
        ' gives an index outside the array.
        Dim routine = {"CompilaUnita", "CompilaDecine", "CompilaCentinaia", "CompilaMigliaia",
                       "CompilaDecineMigliaia", "CompilaCentinaiaMigliaia"}(numero.ToString().Length - 1)
        f.Lbl_Traduzione.Text = ""
        ' The digit fields are zeroed first so that values left by an earlier draw cannot reach
        ' the routine.
        For Each nome In {"Unita", "Decina", "Decine", "Centinaia", "Migliaia", "DecineMigliaia", "CentinaiaMigliaia"}
            Campo(nome).SetValue(f, 0)
        Next
        Campo("Numero").SetValue(f, numero)
        ' GetMethod with only a name and flags finds the parameterless routine, which is why
        ' Invoke gets Nothing for its arguments.
        GetType(Traduttore).GetMethod(routine, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
        Return f.Lbl_Traduzione.Text
    End Function

    ''' <summary>
    ''' The cases include the dropped vowel before OTTO and UNO (VENTOTTO, CENTOTTO, VENTUNO), the
    ''' shortened UN before MILA (VENTUNMILA, TRECENTOUNMILA), MILLE for a thousand, and zeros
    ''' inside a group (10050, 300500).
    ''' </summary>
    <Theory>
    <InlineData(8, "OTTO")>
    <InlineData(17, "DICIASSETTE")>
    <InlineData(21, "VENTUNO")>
    <InlineData(28, "VENTOTTO")>
    <InlineData(47, "QUARANTASETTE")>
    <InlineData(108, "CENTOTTO")>
    <InlineData(185, "CENTOTTANTACINQUE")>
    <InlineData(1000, "MILLE")>
    <InlineData(1801, "MILLEOTTOCENTOUNO")>
    <InlineData(10050, "DIECIMILACINQUANTA")>
    <InlineData(21000, "VENTUNMILA")>
    <InlineData(58347, "CINQUANTOTTOMILATRECENTOQUARANTASETTE")>
    <InlineData(300000, "TRECENTOMILA")>
    <InlineData(300500, "TRECENTOMILACINQUECENTO")>
    <InlineData(301000, "TRECENTOUNMILA")>
    <InlineData(208000, "DUECENTOTTOMILA")>
    <InlineData(380000, "TRECENTOTTANTAMILA")>
    <InlineData(999999, "NOVECENTONOVANTANOVEMILANOVECENTONOVANTANOVE")>
    Public Sub Spelling_FollowsTheRules(numero As Integer, parole As String)
        Using f = Apri()
            Assert.Equal(parole, Compila(f, numero))
        End Using
    End Sub

    <Fact>
    Public Sub TypingTheAnswer_ChecksEachLetter()
        Using f = Apri()
            ' Upper case, lower case, and a capital first letter.
            Dim forme As Func(Of String, String)() = {
                Function(p) p, Function(p) p.ToLower(), Function(p) p.Substring(0, 1) & p.Substring(1).ToLower()}
            ' Each form of the answer is typed into a fresh draw, so every check runs on a new
            ' number.
            For Each forma In forme
                f.Btn_Nuovo.PerformClick()
                Dim risposta = forma(f.Lbl_Traduzione.Text)
                ' Every letter but the last is right, so neither an error nor praise may show yet.
                ' Praise only comes once the whole answer is in.
                Scrivi(f, risposta.Substring(0, risposta.Length - 1))
                Assert.Equal("", f.Lbl_Verifica.Text)
                Assert.Equal("", f.Lbl_Conferma.Text)
                f.Txt_Lettere.Text = risposta
                Assert.Equal("BENISSIMO", f.Lbl_Conferma.Text)
                Assert.Equal("PREMI NUOVO", f.Lbl_Nuovo.Text)
                Assert.False(f.Txt_Lettere.Enabled)
            Next

            f.Btn_Nuovo.PerformClick()
            ' A right first letter followed by a wrong one shows the error, locks the box and
            ' brings up Btn_Verifica.
            Scrivi(f, f.Lbl_Traduzione.Text.Substring(0, 1) & "X")
            Assert.Equal("Errore", f.Lbl_Verifica.Text)
            Assert.False(f.Txt_Lettere.Enabled)
            Assert.True(f.Btn_Verifica.Visible)

            ' Clearing the box removes the error and hides Btn_Verifica again.
            f.Txt_Lettere.Text = ""
            Assert.Equal("", f.Lbl_Verifica.Text)
            Assert.False(f.Btn_Verifica.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub Correggi_LetsTheWrongLetterBeDeleted()
        Using f = Apri()
            f.Btn_Nuovo.PerformClick()
            Dim parole = f.Lbl_Traduzione.Text
            Scrivi(f, parole.Substring(0, 1) & "X")
            ' Btn_Verifica unlocks the box, and cutting the text back to the right prefix clears
            ' the error. Typing the answer again from its first letter then ends in praise.
            f.Btn_Verifica.PerformClick()
            Assert.True(f.Txt_Lettere.Enabled)
            f.Txt_Lettere.Text = parole.Substring(0, 1)
            Assert.Equal("", f.Lbl_Verifica.Text)
            Scrivi(f, parole)
            Assert.Equal("BENISSIMO", f.Lbl_Conferma.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Soluzione_FillsTheAnswerWithoutPraise()
        Using f = Apri()
            f.Btn_Nuovo.PerformClick()
            Scrivi(f, f.Lbl_Traduzione.Text.Substring(0, 1))
            ' After a partial answer, Btn_Soluzione writes the full spelling into the box and
            ' locks it, but gives no praise.
            f.Btn_Soluzione.PerformClick()
            Assert.Equal(f.Lbl_Traduzione.Text, f.Txt_Lettere.Text)
            Assert.Equal("", f.Lbl_Conferma.Text)
            Assert.False(f.Txt_Lettere.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub Guidato_HidesAndShowsTheSpelling()
        Using f = Apri()
            ' Without guidance the spelling label is hidden but still holds the answer, so the
            ' test can read it and type it.
            f.Mnu_SenzaGuida.PerformClick()
            Assert.False(f.Lbl_Traduzione.Visible)
            Assert.False(f.Lbl_Euro2.Visible)
            Assert.Equal("Non Guidato", f.Lbl_Guida.Text)
            f.Btn_Nuovo.PerformClick()
            Scrivi(f, f.Lbl_Traduzione.Text)
            Assert.Equal("BENISSIMO", f.Lbl_Conferma.Text)

            f.Mnu_ConGuida.PerformClick()
            Assert.True(f.Lbl_Traduzione.Visible)
            Assert.True(f.Lbl_Euro2.Visible)
            Assert.Equal("Guidato", f.Lbl_Guida.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Clock_ShowsTheDayAndTheTimeOn24Hours()
        ' A time zone where it is now 14:00 or later, so that a 12-hour clock would show.
        Dim fuso = Environment.GetEnvironmentVariable("TZ")
        ' Etc/GMT names carry the opposite sign to the offset. At 09 UTC the offset is 5, which
        ' gives Etc/GMT-5, that is UTC+5, where it is 14:00. At 20 UTC the offset is -6, giving
        ' Etc/GMT+6, so local time is again 14. ClearCachedData makes the local zone be read again
        ' from TZ.
        Dim scarto = 14 - DateTime.UtcNow.Hour
        Environment.SetEnvironmentVariable("TZ", "Etc/GMT" & If(scarto > 0, "-", "+") & Math.Abs(scarto))
        TimeZoneInfo.ClearCachedData()
        Try
            Using f = Apri()
                Dim fine = DateTime.UtcNow.AddSeconds(5)
                ' Waits up to five seconds for the label to leave its placeholder, pumping
                ' messages with DoEvents so the form's updates can run.
                While f.Lbl_Data.Text = "Data" AndAlso DateTime.UtcNow < fine
                    Application.DoEvents()
                    Threading.Thread.Sleep(50)
                End While
                Dim m = Regex.Match(f.Lbl_Data.Text, "^Oggi è .+ \d{4}\. Sono le (\d\d):\d\d:\d\d\.$")
                Assert.True(m.Success, f.Lbl_Data.Text)
                ' The hour may be 14 or 15, since the hour can change between setting the zone and
                ' reading the clock.
                Assert.InRange(CInt(m.Groups(1).Value), 14, 15)
            End Using
        Finally
            ' Restores the earlier TZ value, and clears the cache again so later tests get the
            ' original local zone.
            Environment.SetEnvironmentVariable("TZ", fuso)
            TimeZoneInfo.ClearCachedData()
        End Try
    End Sub
End Class
