Imports DevComponents.Instrumentation

Public Class AuswertungTests
    ''' <summary>
    ''' Ticks the given sex box, sets the age class by its text and enters height 180 and weight 81,
    ''' which the tests expect to give a BMI of 25; callers overwrite single fields afterwards for
    ''' other cases.
    ''' </summary>
    Private Shared Sub Eingeben(form As Form1, geschlecht As CheckBox, altersklasse As String)
        geschlecht.Checked = True
        form.ComboBoxEx1.Text = altersklasse
        form.txtGroesse.Text = "180"
        form.txtGewicht.Text = "81"
    End Sub

    ''' <summary>
    ''' Reads the gauge pointer through the form's only GaugeControl, its first linear scale and the
    ''' pointer named "Bar"; Single throws if there is no such gauge or more than one, so a changed
    ''' layout fails the test instead of reading the wrong pointer.
    ''' </summary>
    Private Shared Function Zeiger(form As Form1) As Double
        Return form.Controls.OfType(Of GaugeControl).Single().LinearScales(0).Pointers.Single(Function(p) p.Name = "Bar").Value
    End Function

    <Fact>
    Sub MannMitBmi25IstNormalgewichtig()
        AmUI(Sub()
                 Dim form = Starten()
                 Eingeben(form, form.CheckBoxX1, "25 - 34")
                 form.ButtonX1.PerformClick()
                 Assert.Equal("25", form.lblBMI.Text)
                 Assert.Equal("<b>21-26</b>", form.lblNormalgewicht.Text)
                 Assert.Contains("Sie sind normalgewichtig!", form.lblText.Text)
                 ' The third argument rounds both values to six decimal places before comparing,
                 ' so small floating-point differences in the computed BMI do not matter.
                 Assert.Equal(25.0, Zeiger(form), 6)
                 ' The picture is recognised by comparing its size with that of the resource
                 ' image.
                 Assert.Equal(My.Resources.mann_symbol.Size, form.ReflectionImage1.Image.Size)
             End Sub)
    End Sub

    <Fact>
    Sub FrauMitBmi25HatPraeadipositas()
        AmUI(Sub()
                 Dim form = Starten()
                 form.CheckBoxX1.Checked = True
                 Eingeben(form, form.CheckBoxX2, "25 - 34")
                 form.ButtonX1.PerformClick()
                 Assert.False(form.CheckBoxX1.Checked)
                 ' The same BMI of 25 counts as overweight for a woman, whose normal range the
                 ' form gives as 20-25.
                 Assert.Contains("(Präadipositas)", form.lblText.Text)
                 Assert.Equal("Präadipositas", form.wiki_link_mann.Text)
                 Assert.Equal("http://de.wikipedia.org/wiki/%C3%9Cbergewicht", form.link_frau)
                 Assert.Equal("<b>20-25</b>", form.lblNormalgewicht.Text)
                 Assert.Equal(My.Resources.frau_symbol.Size, form.ReflectionImage1.Image.Size)
                 ' Ticking the other sex without a new evaluation keeps the shown article behind the link.
                 form.CheckBoxX1.Checked = True
                 Assert.Equal("http://de.wikipedia.org/wiki/%C3%9Cbergewicht", form.link_mann)
             End Sub)
    End Sub

    ''' <summary>
    ''' True only if a visible label that is a direct child of the form shows exactly this text;
    ''' labels nested in containers are not searched.
    ''' </summary>
    Private Shared Function Hinweis(form As Form1, text As String) As Boolean
        Return form.Controls.OfType(Of Label)().Any(Function(l) l.Text = text AndAlso l.Visible)
    End Function

    <Fact>
    Sub OhneGeschlechtOderAltersklasseErscheintDerHinweis()
        AmUI(Sub()
                 Dim form = Starten()
                 ' Evaluating with nothing chosen shows the sex hint and computes no BMI.
                 form.ButtonX1.PerformClick()
                 Assert.True(Hinweis(form, "Geschlecht auswählen..."))
                 Assert.Equal("", form.lblBMI.Text)
                 ' With a sex but no age class the result is shown beside the hint.
                 Eingeben(form, form.CheckBoxX1, "")
                 form.ButtonX1.PerformClick()
                 Assert.True(Hinweis(form, "Altersklasse auswählen..."))
                 Assert.Equal("25", form.lblBMI.Text)
             End Sub)
    End Sub

    <Fact>
    Sub LeeresFeldMeldetFehlendeEingaben()
        AmUI(Sub()
                 Dim form = Starten()
                 Eingeben(form, form.CheckBoxX1, "25 - 34")
                 form.txtGewicht.Text = ""
                 Dim meldung = ""
                 ' The empty weight field makes the click open a message box; MitDialogen passes
                 ' it to the answer, which records its text and presses OK, and the test fails if
                 ' no box or a second box appears.
                 MitDialogen(Sub() form.ButtonX1.PerformClick(), Sub(box) meldung = Antworten(box, "OK"))
                 Assert.Equal("Bitte füllen Sie alle Felder aus.", meldung)
             End Sub)
    End Sub

    <Fact>
    Sub NeuSetztFelderUndAnzeigeZurueck()
        AmUI(Sub()
                 Dim form = Starten()
                 Eingeben(form, form.CheckBoxX1, "25 - 34")
                 form.ButtonX1.PerformClick()
                 ' After an evaluation, ButtonItem6 resets the form: the height field goes back to
                 ' "1" rather than empty, the gauge to 0 and the picture to the neutral figure.
                 form.ButtonItem6.PerformClick()
                 Assert.False(form.CheckBoxX1.Checked)
                 Assert.Equal("", form.ComboBoxEx1.Text)
                 Assert.Equal("1", form.txtGroesse.Text)
                 Assert.Equal("", form.lblBMI.Text)
                 Assert.Equal("", form.lblText.Text)
                 Assert.Equal(0.0, Zeiger(form))
                 Assert.Equal(My.Resources.maennchen.Size, form.ReflectionImage1.Image.Size)
             End Sub)
    End Sub

    <Fact>
    Sub BmiWertKopierenLegtIhnInDieZwischenablage()
        AmUI(Sub()
                 Dim form = Starten()
                 Eingeben(form, form.CheckBoxX1, "25 - 34")
                 ' 90 / (1.8 × 1.8) ≈ 27.78, so only the prefix "27" is checked, while the
                 ' clipboard must match the label exactly.
                 form.txtGewicht.Text = "90"
                 form.ButtonX1.PerformClick()
                 form.ButtonItem4.PerformClick()
                 Assert.Equal(form.lblBMI.Text, Clipboard.GetText())
                 Assert.StartsWith("27", Clipboard.GetText())
             End Sub)
    End Sub

    <Fact>
    Sub EingabenMerkenSpeichertUndLoeschtDieEingaben()
        AmUI(Sub()
                 Dim form = Starten()
                 Eingeben(form, form.CheckBoxX2, "45 - 54")
                 ' Ticking CheckBox1 stores the inputs; Reload rereads the saved values, so the
                 ' new form can only show them if they were written.
                 form.CheckBox1.Checked = True
                 form.Dispose()
                 My.Settings.Reload()
                 form = Starten()
                 Assert.True(form.CheckBoxX2.Checked)
                 Assert.Equal("45 - 54", form.ComboBoxEx1.Text)
                 Assert.Equal("180", form.txtGroesse.Text)
                 Assert.Equal("81", form.txtGewicht.Text)
                 ' Unticking clears the fields and the saved values, which the second Reload
                 ' confirms.
                 form.CheckBox1.Checked = False
                 Assert.False(form.CheckBoxX2.Checked)
                 Assert.Equal("", form.txtGroesse.Text)
                 My.Settings.Reload()
                 Assert.False(My.Settings.optFrau)
                 Assert.Equal("", My.Settings.Gewicht)
                 Assert.False(My.Settings.chkAuswahl)
             End Sub)
    End Sub

    <Fact>
    Sub ProgrammBeendenSchliesstNurNachJa()
        AmUI(Sub()
                 Dim form = Starten()
                 ' The exit question is answered with each button in turn; the "&" marks the
                 ' access key in the button text and must be part of the text being matched.
                 MitDialogen(Sub() form.ButtonItem2.PerformClick(), Sub(box) Antworten(box, "&Nein"))
                 Assert.True(form.Visible)
                 MitDialogen(Sub() form.ButtonItem2.PerformClick(), Sub(box) Antworten(box, "&Ja"))
                 Assert.True(form.IsDisposed)
             End Sub)
    End Sub
End Class
