' Implements a BMI calculator window. ButtonX1_Click reads height in centimetres and weight in
' kilograms, and maennlich or Frau, chosen by the two sex checkboxes, computes the index into the
' shared field ergebnis. The same method then sets the normal range for the chosen age class and
' hands over to bedeutung_mann or bedeutung_frau, which pick the text and the Wikipedia link.
' Loading restores the saved style, rating and inputs from My.Settings, in that order, and then
' checks a version file for an update. The style menu items, the rating stars and the remember
' checkbox CheckBox1 each write their state back to My.Settings and save at once.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Rendering
Imports DevComponents.DotNetBar.Controls
Public Class Form1
    ''' <summary>
    ''' Last computed BMI in kg per square metre. maennlich and Frau write it and the bedeutung
    ''' methods read it, so those must run after the computation. A reset through ButtonItem6 leaves
    ''' it unchanged.
    ''' </summary>
    Public ergebnis As Double
    ''' <summary>
    ''' Wikipedia URL of the last result, opened by wiki_link_mann when CheckBoxX1 is ticked.
    ''' </summary>
    Public link_mann As String
    ''' <summary>
    ''' Wikipedia URL of the last result, opened by wiki_link_mann when CheckBoxX2 is ticked.
    ''' </summary>
    Public link_frau As String

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The wait cursor covers the whole startup, including the synchronous network read in
        ' Updatepruefung.
        Cursor = Cursors.WaitCursor
        TitleText = "Body Mass Index V" & Application.ProductVersion
        ' Cleared so that no article link shows before the first result.
        wiki_link_mann.Text = ""
        ' Upgrade copies user settings stored by an earlier build into the current ones. The flag
        ' keeps this to the first start where it is still false; the PerformClick in Designauswahl
        ' saves it just after.
        If Not My.Settings.Upgraded Then
            My.Settings.Upgrade()
            My.Settings.Upgraded = True
        End If
        ' Style comes first, so the form is drawn in the saved style before the inputs are
        ' restored.
        Designauswahl()
        RatingStar1.RatingValue = My.Settings.Bewertung
        Einstellungen_oeffnen()
        ' Runs last, so an update prompt appears only once style and inputs are in place. Because
        ' Load ends before the form is first shown, the prompt comes before the window.
        Updatepruefung()
        Cursor = Cursors.Default
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' An empty or non-numeric height or weight makes CDbl throw inside maennlich or Frau, and
        ' that ends in this Catch with its generic message.
        Try
            ' The two checkboxes are not exclusive here. If both are ticked, both paths run, and
            ' Frau, running second, sets the text, link and image last.
            If CheckBoxX1.Checked = True Then
                Call maennlich()
                ReflectionImage1.Image = My.Resources.mann_symbol
            End If
            If CheckBoxX2.Checked = True Then
                Call Frau()
                ReflectionImage1.Image = My.Resources.frau_symbol
            End If
            ' Validation runs after the calculation. With a sex ticked but no age class, the BMI
            ' and text are already shown before the toast asks for the age class, and
            ' lblNormalgewicht keeps whatever it held.
            If CheckBoxX1.Checked = False And CheckBoxX2.Checked = False Then
                DevComponents.DotNetBar.ToastNotification.DefaultToastGlowColor = DevComponents.DotNetBar.eToastGlowColor.Red
                DevComponents.DotNetBar.ToastNotification.Show(Me, "Geschlecht auswählen...", DevComponents.DotNetBar.eToastPosition.TopCenter)
            ElseIf ComboBoxEx1.Text = "" Then
                DevComponents.DotNetBar.ToastNotification.DefaultToastGlowColor = DevComponents.DotNetBar.eToastGlowColor.Red
                DevComponents.DotNetBar.ToastNotification.Show(Me, "Altersklasse auswählen...", DevComponents.DotNetBar.eToastPosition.TopCenter)
            Else
                ' Sex and age class are both set, so there is nothing to report.
                Exit Sub
            End If
        Catch
            MessageBoxEx.Show("Bitte füllen Sie alle Felder aus.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Men's path: computes the BMI as weight divided by height in metres squared, sets the
    ''' age-class range and then calls bedeutung_mann, which reads ergebnis.
    ''' </summary>
    Sub maennlich()
        ' CDbl parses with the current culture. A height of 0 does not throw, because Double
        ' division gives infinity, or NaN when the weight is also 0.
        Dim cm = CDbl(txtGroesse.Text)
        Dim kg = CDbl(txtGewicht.Text)
        ' Height in metres squared. For example, 175 cm gives 30625 / 10000 = 3.0625, and 70 kg
        ' then gives ergebnis = 70 / 3.0625 = 22.857…, which the "#.##" format shows as 22.86.
        Dim rechnung = (cm * cm / 10000)
        ergebnis = kg / rechnung
        lblBMI.Text = Format(ergebnis, "#.##")
        ' Moves the gauge pointer named Bar to the same value.
        gcLinear7.SetPointerValue("Bar", ergebnis)
        ' Each age class matches only its exact combo text, and any other text leaves
        ' lblNormalgewicht as it was. The men's range starts at 20–25 and rises by one per decade,
        ' up to 25–30 for 65 and over.
        If ComboBoxEx1.Text = "18 - 24" Then
            lblNormalgewicht.Text = "<b>20-25</b>"
        End If
        If ComboBoxEx1.Text = "25 - 34" Then
            lblNormalgewicht.Text = "<b>21-26</b>"
        End If
        If ComboBoxEx1.Text = "35 - 44" Then
            lblNormalgewicht.Text = "<b>22-27</b>"
        End If

        If ComboBoxEx1.Text = "45 - 54" Then
            lblNormalgewicht.Text = "<b>23-28</b>"
        End If
        If ComboBoxEx1.Text = "55 - 64" Then
            lblNormalgewicht.Text = "<b>24-29</b>"
        End If
        If ComboBoxEx1.Text = "65 +" Then
            lblNormalgewicht.Text = "<b>25-30</b>"
        End If
        Call bedeutung_mann()
    End Sub
    ''' <summary>
    ''' Chooses the assessment text and article for the men's path from ergebnis alone; the age
    ''' class plays no part here.
    ''' </summary>
    Sub bedeutung_mann()
        ' The string thresholds are converted to Double for a numeric comparison. The tests form a
        ' cascade without ElseIf, so every passing threshold overwrites text and link and the
        ' highest one wins. For example, 22.86 passes 0, 16, 17 and 18.5 but not 25, and ends as
        ' normal weight. The thresholds are strict, so exactly 25.0 still counts as normal, and a
        ' BMI of 0 or NaN passes none and leaves the previous text.
        If ergebnis > "0" Then
            lblText.Text = "<font color=""#FF0000""><b>Sie haben starkes Untergewicht!</b></font><br/><br/>Bitte lassen Sie sich dringend von einem Arzt beraten, da Ihr Gewicht lebensbedrohlich sein kann."
            wiki_link_mann.Text = "Anorexia nervosa"
            link_mann = "http://de.wikipedia.org/wiki/Anorexia_nervosa"
        End If
        If ergebnis > "16" Then
            lblText.Text = "<font color=""#FF4C55""><b>Sie haben mässiges Untergewicht.</b></font><br/><br/>Bitte lassen Sie sich von einem Arzt beraten."
            wiki_link_mann.Text = "Untergewicht"
            link_mann = "http://de.wikipedia.org/wiki/Untergewicht"
        End If
        If ergebnis > "17" Then
            lblText.Text = "<font color=""#FF7F7F""><b>Sie haben leichtes Untergewicht.</b></font><br/><br/>Versuchen Sie Ihr Gewicht leicht zu erhöhen. Ziehen Sie ggf. einen Arzt zurate."
            wiki_link_mann.Text = "Untergewicht"
            link_mann = "http://de.wikipedia.org/wiki/Untergewicht"
        End If
        If ergebnis > 18.5 Then
            lblText.Text = "<font color=""#267F00""><b>Sie sind normalgewichtig!</b></font><br/><br/>Wählen Sie unten bitte Ihre Altergruppe aus um das Ergebnis zu verfestigen."
            ' Normal weight has no article, so both the label and the URL are emptied.
            wiki_link_mann.Text = ""
            link_mann = ""
        End If
        If ergebnis > "25" Then
            lblText.Text = "<font color=""#FF7F7F""><b>Sie haben leichtes Übergewicht (Präadipositas).</b></font><br/><br/>Sie sollten Ihr Gewicht reduzieren. Ziehen Sie ggf. einen Arzt zurate. Wählen Sie unten bitte Ihre Altersgruppe um das Ergebnis zu verfestigen."
            wiki_link_mann.Text = "Präadipositas"
            link_mann = "http://de.wikipedia.org/wiki/%C3%9Cbergewicht"
        End If
        If ergebnis > "30" Then
            lblText.Text = "<font color=""#FF4C55""><b>Vorsicht: ADIPOSITAS Grad 1</b></font><br/><br/>Um gesundheitliche Spätfolgen zu vermeiden, müssen Sie Ihr Gewicht reduzieren. Sprechen Sie vorher in jedem Fall mit Ihrem Arzt."
            wiki_link_mann.Text = "Adipositas"
            link_mann = "http://de.wikipedia.org/wiki/Adipositas"
        End If
        If ergebnis > "35" Then
            lblText.Text = "<font color=""#FF1C36""><b>Vorsicht: ADIPOSITAS Grad 2</b></font><br/><br/>Um gesundheitliche Spätfolgen zu vermeiden, müssen Sie Ihr Gewicht reduzieren. Sprechen Sie vorher in jedem Fall mit Ihrem Arzt."
            wiki_link_mann.Text = "Adipositas"
            link_mann = "http://de.wikipedia.org/wiki/Adipositas"
        End If
        If ergebnis > "40" Then
            lblText.Text = "<font color=""#FF0000""><b>Lebensgefahr! ADIPOSITAS Grad 3</b></font><br/><br/>Ihr Gewicht ist lebensbedrohlich. Ihr Herz, Ihre Lunge, Knochen etc. sind stark gefährdet. Besuchen Sie umgehend einen Arzt um mit diesem über eine deutliche Gewichtsreduktion zu sprechen."
            wiki_link_mann.Text = "Adipositas"
            link_mann = "http://de.wikipedia.org/wiki/Adipositas"


        End If
        ' Copies the URL so that wiki_link_mann_LinkClicked opens the same article whichever
        ' checkbox is ticked when the link is clicked.
        link_frau = link_mann
    End Sub
    ''' <summary>
    ''' Women's path, with the same computation as maennlich; it differs only in the ranges and in
    ''' calling bedeutung_frau.
    ''' </summary>
    Sub Frau()
        Dim cm = CDbl(txtGroesse.Text)
        Dim kg = CDbl(txtGewicht.Text)
        Dim rechnung = (cm * cm / 10000)
        ergebnis = kg / rechnung
        lblBMI.Text = Format(ergebnis, "#.##")
        gcLinear7.SetPointerValue("Bar", ergebnis)
        ' The women's ranges are one point lower than the men's in every age class, from 19–24 up
        ' to 24–29.
        If ComboBoxEx1.Text = "18 - 24" Then
            lblNormalgewicht.Text = "<b>19-24</b>"
        End If
        If ComboBoxEx1.Text = "25 - 34" Then
            lblNormalgewicht.Text = "<b>20-25</b>"
        End If
        If ComboBoxEx1.Text = "35 - 44" Then
            lblNormalgewicht.Text = "<b>21-26</b>"
        End If
        If ComboBoxEx1.Text = "45 - 54" Then
            lblNormalgewicht.Text = "<b>22-27</b>"
        End If
        If ComboBoxEx1.Text = "55 - 64" Then
            lblNormalgewicht.Text = "<b>23-28</b>"
        End If
        If ComboBoxEx1.Text = "65 +" Then
            lblNormalgewicht.Text = "<b>24-29</b>"
        End If

        Call bedeutung_frau()
    End Sub
    Sub bedeutung_frau()
        ' Same cascade as bedeutung_mann, but with >= and lower upper thresholds (24, 29, 34 and
        ' 39 instead of 25, 30, 35 and 40). A BMI of exactly 24.0 is Präadipositas here but normal
        ' weight for a man. Because 0 passes >= 0, a weight of 0 gives the strongest underweight
        ' text instead of keeping the old one.
        If ergebnis >= "0" Then
            lblText.Text = "<font color=""#FF0000""><b>Sie haben starkes Untergewicht!</b></font><br/><br/>Bitte lassen Sie sich dringend von einem Arzt beraten, da Ihr Gewicht lebensbedrohlich sein kann."
            ' The women's path writes to the same wiki_link_mann label. The URL goes to link_frau
            ' and, at the end, to link_mann as well.
            wiki_link_mann.Text = "Anorexia nervosa"
            link_frau = "http://de.wikipedia.org/wiki/Anorexia_nervosa"
        End If
        If ergebnis >= "16" Then
            lblText.Text = "<font color=""#FF4C55""><b>Sie haben mässiges Untergewicht.</b></font><br/><br/>Bitte lassen Sie sich von einem Arzt beraten."
            wiki_link_mann.Text = "Untergewicht"
            link_frau = "http://de.wikipedia.org/wiki/Untergewicht"
        End If
        If ergebnis >= "17" Then
            lblText.Text = "<font color=""#FF7F7F""><b>Sie haben leichtes Untergewicht.</b></font><br/><br/>Versuchen Sie Ihr Gewicht leicht zu erhöhen. Ziehen Sie ggf. einen Arzt zurate."
            wiki_link_mann.Text = "Untergewicht"
            link_frau = "http://de.wikipedia.org/wiki/Untergewicht"
        End If
        If ergebnis >= 18.5 Then
            lblText.Text = "<font color=""#267F00""><b>Sie sind normalgewichtig!</b></font><br/><br/>Wählen Sie unten bitte Ihre Altergruppe aus um das Ergebnis zu verfestigen."
            wiki_link_mann.Text = ""
            link_frau = "´"
        End If
        If ergebnis >= "24" Then
            lblText.Text = "Sie haben leichtes Übergewicht (Präadipositas)." & vbCrLf & vbCrLf & "Sie sollten Ihr Gewicht reduzieren. Ziehen Sie ggf. einen Arzt zurate. Wählen Sie unten bitte Ihre Altersgruppe um das Ergebnis zu verfestigen."
            wiki_link_mann.Text = "Präadipositas"
            link_frau = "http://de.wikipedia.org/wiki/%C3%9Cbergewicht"
        End If
        If ergebnis >= "29" Then
            lblText.Text = "<font color=""#FF4C55""><b>Vorsicht: ADIPOSITAS Grad 1</b></font><br/><br/>Um gesundheitliche Spätfolgen zu vermeiden, müssen Sie Ihr Gewicht reduzieren. Sprechen Sie vorher in jedem Fall mit Ihrem Arzt."
            wiki_link_mann.Text = "Adipositas"
            link_frau = "http://de.wikipedia.org/wiki/Adipositas"
        End If
        If ergebnis >= "34" Then
            lblText.Text = "<font color=""#FF1C36""><b>Vorsicht: ADIPOSITAS Grad 2</b></font><br/><br/>Um gesundheitliche Spätfolgen zu vermeiden, müssen Sie Ihr Gewicht reduzieren. Sprechen Sie vorher in jedem Fall mit Ihrem Arzt."
            wiki_link_mann.Text = "Adipositas"
            link_frau = "http://de.wikipedia.org/wiki/Adipositas"
        End If
        If ergebnis >= "39" Then
            lblText.Text = "<font color=""#FF0000""><b>Lebensgefahr! ADIPOSITAS Grad 3</b></font><br/><br/>Ihr Gewicht ist lebensbedrohlich. Ihr Herz, Ihre Lunge, Knochen etc. sind stark gefährdet. Besuchen Sie umgehend einen Arzt um mit diesem über eine deutliche Gewichtsreduktion zu sprechen."
            wiki_link_mann.Text = "Adipositas"
            link_frau = "http://de.wikipedia.org/wiki/Adipositas"
        End If
        ' Mirrors the copy at the end of bedeutung_mann, so both fields hold this run's URL.
        link_mann = link_frau
    End Sub
    ''' <summary>
    ''' Every style handler applies its style only when its item is checked, but stores its number
    ''' and saves either way. Designauswahl turns these numbers back into sub item positions, so
    ''' they follow the menu order, not the item names: ButtonItem13 stores 8 and ButtonItem7 stores
    ''' 13.
    ''' </summary>
    Private Sub ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        If ButtonItem12.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Office2007Blue
        End If
        My.Settings.Design = 1
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem14.Click
        If ButtonItem14.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Office2007Silver
        End If
        My.Settings.Design = 2
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem15.Click
        If ButtonItem15.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Office2007Black
        End If
        My.Settings.Design = 3
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem16.Click
        If ButtonItem16.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Office2007VistaGlass
        End If
        My.Settings.Design = 4
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem17.Click
        If ButtonItem17.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Office2010Blue
        End If
        My.Settings.Design = 5
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem18.Click
        If ButtonItem18.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Office2010Silver
        End If
        My.Settings.Design = 6
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click
        If ButtonItem19.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Office2010Black
        End If
        My.Settings.Design = 7
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem13.Click
        If ButtonItem13.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Windows7Blue
        End If
        My.Settings.Design = 8
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem20.Click
        If ButtonItem20.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.VisualStudio2010Blue
        End If
        My.Settings.Design = 9
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem21.Click
        If ButtonItem21.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Metro
        End If
        My.Settings.Design = 10
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem22.Click
        If ButtonItem22.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.VisualStudio2012Light
        End If
        My.Settings.Design = 11
        My.Settings.Save()
    End Sub
    Private Sub ButtonItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem23.Click
        If ButtonItem23.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.VisualStudio2012Dark
        End If
        My.Settings.Design = 12
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        If ButtonItem7.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.OfficeMobile2014

        End If
        My.Settings.Design = 13
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem24.Click
        If ButtonItem24.Checked = True Then
            StyleManager1.ManagerStyle = eStyle.Office2016
        End If
        My.Settings.Design = 14
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Brings back the style saved in My.Settings.Design. The Style menu's items stand in the order
    ''' of the numbers they store (1 to 14), so a click on that item checks it and applies its style.
    ''' </summary>
    Sub Designauswahl()
        ' Design minus one is the zero-based sub item index, so Design 5 clicks the item at index
        ' 4, whose handler applies its style and saves 5 again. A stored value outside 1 to the
        ' number of sub items puts the index out of range during Load.
        CType(ButtonItem11.SubItems(My.Settings.Design - 1), ButtonItem).PerformClick()
    End Sub
    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' EnableGlass is set through the type, so the setting also holds for later MessageBoxEx
        ' boxes.
        MessageBoxEx.EnableGlass = False
        ' This local ergebnis holds the dialog answer and hides the BMI field of the same name
        ' within this method.
        Dim ergebnis As DialogResult = MessageBoxEx.Show _
        ("Wollen Sie das Programm wirklich beenden?", "Programm beenden", _
        MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ergebnis <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click

    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        CheckBoxX1.Checked = False
        CheckBoxX2.Checked = False
        ComboBoxEx1.Text = ""
        ' The integer 1 becomes the text "1", so the fields hold a height and weight of 1 rather
        ' than being empty. Only the link label text is cleared, not link_mann, link_frau or
        ' ergebnis.
        txtGroesse.Text = 1
        txtGewicht.Text = 1
        lblBMI.Text = ""
        lblNormalgewicht.Text = ""
        lblText.Text = ""
        wiki_link_mann.Text = ""
        ReflectionImage1.Image = My.Resources.maennchen
        gcLinear7.SetPointerValue("Bar", 0)

    End Sub

    Private Sub RatingStar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatingStar1.Click
        ' frmStars is the form's default instance, so its stars and label are filled in before
        ' ShowDialog shows it modally over this form.
        frmStars.RatingStar1.RatingValue = RatingStar1.RatingValue
        Rating_Auswertung()
        ' Saved before the dialog opens, so the rating persists however the dialog is closed, and
        ' Load puts it back into RatingStar1.
        My.Settings.Bewertung = RatingStar1.RatingValue
        My.Settings.Save()
        frmStars.ShowDialog(Me)
    End Sub

    Sub Rating_Auswertung()
        ' Only values 1 to 5 set a message; any other value leaves LabelX1 with the text it
        ' already had.
        If RatingStar1.RatingValue = 1 Then
            frmStars.LabelX1.Text = "Ohoh, nur einen Stern? Scheinbar haben wir nicht Ihren Geschmack oder Bedarf getroffen. Teilen Sie uns doch bitte Ihre Meinung mit, damit wir uns verbessern können."
        End If
        If RatingStar1.RatingValue = 2 Then
            frmStars.LabelX1.Text = "Zwei Sterne. Ihnen scheint etwas nicht zu gefallen. Teilen Sie uns doch bitte mit, was wir ändern können."
        End If
        If RatingStar1.RatingValue = 3 Then
            frmStars.LabelX1.Text = "Sie bewerten die Software als durchschnittlich. Haben Sie evtl. Anregungen, wie wir die Software in Ihren Augen verbessern können?"
        End If
        If RatingStar1.RatingValue = 4 Then
            frmStars.LabelX1.Text = "Hey, 4 Sterne. Das freut uns sehr. Scheinbar haben wir Ihren Geschmack und Bedarf getroffen. Was können wir tun, damit aus den vier vielleicht doch fünf Sterne werden?"
        End If
        If RatingStar1.RatingValue = 5 Then
            frmStars.LabelX1.Text = "5 Sterne, dass ist die Bestnote. Vielen herzlichen Dank dafür. Wenn Sie uns noch etwas zu Ihrer geschätzten Bewertung mitteilen möchten, dann schreiben Sie uns. Danke ♥"
        End If
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        Clipboard.Clear()
        ' True keeps the text on the clipboard after the program exits.
        Clipboard.SetDataObject(lblBMI.Text, True)

    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Copyright1.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The URL is picked from the sex checkbox as it stands when the link is clicked. Both links hold
    ''' the URL of the last evaluation, so either opens the article shown.
    ''' </summary>
    Private Sub wiki_link_mann_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles wiki_link_mann.LinkClicked
        ' Both checks run, so with both boxes ticked the same URL is started twice.
        If CheckBoxX1.Checked = True Then
            System.Diagnostics.Process.Start(link_mann)
        End If
        If CheckBoxX2.Checked = True Then
            System.Diagnostics.Process.Start(link_frau)
        End If


    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        ' Process.Start with a URL hands it to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://help.example/bmi")
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' When ticked, the current inputs are stored so that the next start restores them.
        If CheckBox1.Checked = True Then
            Einstellung_speichern()
        End If
        ' When unticked, the inputs are cleared first and then saved, so the next start opens with
        ' them empty. Setting SelectedItem to Nothing leaves SelectedIndex at -1, and that is the
        ' value stored.
        If CheckBox1.Checked = False Then
            CheckBoxX1.Checked = False
            CheckBoxX2.Checked = False
            ComboBoxEx1.SelectedItem = Nothing
            txtGroesse.Text = ""
            txtGewicht.Text = ""
            Einstellung_speichern()
        End If
    End Sub

    Sub Einstellungen_oeffnen()
        ' CheckBox1 is set last. If that changes its state, CheckedChanged fires and saves, and by
        ' then the other controls already hold the restored values, so the save writes them back
        ' instead of overwriting them with blanks.
        CheckBoxX1.Checked = My.Settings.optMann
        CheckBoxX2.Checked = My.Settings.optFrau
        ' An Altersklasse of -1, as stored after unticking CheckBox1, restores no selection.
        ComboBoxEx1.SelectedIndex = My.Settings.Altersklasse
        txtGroesse.Text = My.Settings.Groesse
        txtGewicht.Text = My.Settings.Gewicht
        CheckBox1.Checked = My.Settings.chkAuswahl
    End Sub

    Sub Einstellung_speichern()
        ' In this file it runs from CheckBox1_CheckedChanged, so edits made after ticking the box
        ' are stored only when the box changes state again.
        My.Settings.optMann = CheckBoxX1.Checked
        My.Settings.optFrau = CheckBoxX2.Checked
        My.Settings.Altersklasse = ComboBoxEx1.SelectedIndex
        My.Settings.Groesse = txtGroesse.Text
        My.Settings.Gewicht = txtGewicht.Text
        My.Settings.chkAuswahl = CheckBox1.Checked
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem25.Click
        System.Diagnostics.Process.Start("http://forum.example/forumdisplay.php?fid=12")
    End Sub

    ''' <summary>
    ''' Reads the version file at My.Settings.UpdateURL: the first line is the newest version, the
    ''' second the address of its download, which frmDownload loads when the user wants it. Without
    ''' the server or a readable answer the program starts as before.
    ''' </summary>
    Sub Updatepruefung()
        Dim zeilen() As String
        Try
            ' Splitting on CR and LF with empty entries removed reads CRLF and LF line endings
            ' alike and drops blank lines, so entry 0 is the version and entry 1 the download
            ' address.
            zeilen = New System.Net.WebClient().DownloadString(My.Settings.UpdateURL).Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            ' Version compares part by part as numbers, so 1.10 counts as newer than 1.9, where a
            ' string comparison would say the opposite. An equal or older version ends here, and a
            ' first entry that Version cannot parse throws into the Catch.
            If zeilen.Length < 2 OrElse New Version(zeilen(0)) <= New Version(Application.ProductVersion) Then Exit Sub
        Catch
            ' Any failure, from the network or from parsing, skips the prompt and lets startup go
            ' on.
            Exit Sub
        End Try
        If MessageBoxEx.Show("Version " & zeilen(0) & " ist verfügbar. Wollen Sie das Update jetzt herunterladen?", _
        "Update verfügbar", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' zeilen(1) is read only after the check above has ensured at least two entries. It is
            ' handed over before the modal ShowDialog, so the form has it when it opens.
            frmDownload.DownloadPfad2 = zeilen(1)
            frmDownload.ShowDialog(Me)
        End If
    End Sub
End Class
