Imports DevComponents.DotNetBar

Public Class MenueTests
    <Fact>
    Sub GewaehlterStilKommtBeimNaechstenStartWieder()
        ' The form starts with ButtonItem17 checked and the Office2010Blue style; ButtonItem19
        ' switches the style, stores 7 in Design, and after Reload a fresh form must restore it.
        AmUI(Sub()
                 Dim form = Starten()
                 Assert.True(form.ButtonItem17.Checked)
                 Assert.Equal(eStyle.Office2010Blue, form.StyleManager1.ManagerStyle)
                 form.ButtonItem19.PerformClick()
                 Assert.Equal(7, My.Settings.Design)
                 form.Dispose()
                 My.Settings.Reload()
                 form = Starten()
                 Assert.True(form.ButtonItem19.Checked)
                 Assert.False(form.ButtonItem17.Checked)
                 Assert.Equal(eStyle.Office2010Black, form.StyleManager1.ManagerStyle)
             End Sub)
    End Sub

    <Fact>
    Sub KlickAufDieSterneSpeichertUndZeigtDieBewertung()
        AmUI(Sub()
                 Dim form = Starten()
                 Dim sterne = 0, text = ""
                 ' A click on the third star, as the control receives it.
                 Dim klick = Sub() GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                 Invoke(form.RatingStar1, {New MouseEventArgs(MouseButtons.Left, 1, 40, 12, 0)})
                 ' The click must open exactly one frmStars window, whose rating and text are read
                 ' before it is closed; the saved rating is checked after Reload.
                 MitDialogen(klick, Sub(dialog)
                                        Dim fenster = DirectCast(dialog, frmStars)
                                        sterne = fenster.RatingStar1.RatingValue
                                        text = fenster.LabelX1.Text
                                        fenster.Close()
                                    End Sub)
                 Assert.Equal(3, sterne)
                 Assert.StartsWith("Sie bewerten die Software als durchschnittlich.", text)
                 My.Settings.Reload()
                 Assert.Equal(3, My.Settings.Bewertung)
             End Sub)
    End Sub

    <Fact>
    Sub CopyrightZeigtProduktVersionUndCopyright()
        AmUI(Sub()
                 Dim form = Starten()
                 Dim angaben() As String = Nothing
                 MitDialogen(Sub() form.ButtonItem10.PerformClick(),
                             Sub(dialog)
                                 Dim box = DirectCast(dialog, Copyright1)
                                 angaben = {box.lblProdukt.Text, box.lblVersion.Text, box.lblCopyright.Text}
                                 box.ButtonX1.PerformClick()
                             End Sub)
                 Assert.Equal({"Body Mass Index", "Version 6.0.0.0", "Copyright © BMI6"}, angaben)
             End Sub)
    End Sub
End Class
