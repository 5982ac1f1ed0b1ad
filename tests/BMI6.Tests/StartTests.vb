''' <summary>
''' Saves a rating, the female choice, age-class index 2, height, weight and the remember flag
''' before the form is shown. It then checks that loading the form puts each value back into its
''' control, with index 2 appearing as "35 - 44". It also checks that the caption carries the
''' version.
''' </summary>
Public Class StartTests
    <Fact>
    Sub HauptfensterZeigtVersionBewertungUndGemerkteEingaben()
        AmUI(Sub()
                 My.Settings.Bewertung = 4
                 My.Settings.optFrau = True
                 My.Settings.Altersklasse = 2
                 My.Settings.Groesse = "170"
                 My.Settings.Gewicht = "65"
                 My.Settings.chkAuswahl = True
                 My.Settings.Save()
                 Dim form = Starten()
                 Assert.Equal("Body Mass Index V6.0.0.0", form.Text)
                 Assert.Equal(4, form.RatingStar1.RatingValue)
                 Assert.True(form.CheckBoxX2.Checked)
                 Assert.False(form.CheckBoxX1.Checked)
                 Assert.Equal("35 - 44", form.ComboBoxEx1.Text)
                 Assert.Equal("170", form.txtGroesse.Text)
                 Assert.Equal("65", form.txtGewicht.Text)
                 Assert.True(form.CheckBox1.Checked)
             End Sub)
    End Sub
End Class
