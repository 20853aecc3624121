<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 8)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(360, 232)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "Wenn Sie doppel klickt auf ein von die farben linien." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(linien von %RV" & _
            " (%RV=Relatieve Feugtigheit: 10% 20% 30% usw)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dann bekomt ein aktieve punkt (temp und %R" & _
            "V)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Auf das reichenfeld unter das schirm)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wenn " & _
            "sie fur das zweiten mal auf ein ander punkt klickt" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dan komt ein linie zwischen die zwei" & _
            " punkten." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Auf die reichenschirm konnen sie auflesen enthalpie uns." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A" & _
            "uch konnen Sie arbeiten mit Air_units. oder mixair_units" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Klicken sie auf Menu File " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & "Klima - Einführung " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Das Verha" & _
            "lten von Wasserdampf in Luft wird uns tagtäglich von " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "der Natur vor Augen geführ" & _
            "t.  Durch die von der Sonne zugeführte " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Energie verdunsten ständig große Mengen Wasser, das" & _
            " bei " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "veränderten Bedingungen (vor allem Abkühlung der Luft) wieder als " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wolken, Nebel, Tau, Regen und Schnee sichtba" & _
            "r in Erscheinung " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "tritt. Andere Phänomene kennen wir aus unserer täglichen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Erfahr" & _
            "ung, so die trockene ""Heizungsluft"" in beheizten Räumen im " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Winter oder feuchtklamme Kel" & _
            "ler im Sommer." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der Grund für diese Phänomene liegt hauptsächlich darin, dass " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "warme Luft deutlich mehr Was" & _
            "ser aufnehmen kann als kalte. Pro " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kubikmeter Luft sind dies, unabhängig vom Luftd" & _
            "ruck: bei   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "0°C 5 g     Wasser   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "10°C" & _
            "  10 g     Wasser   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "20°C  17 g     Wasser   " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "30" & _
            "°C   30 g    Wasser    (Werte gerundet, genauere Werte hier ) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dies" & _
            " lässt sich auch als Diagramm ausdrücken, doch für den " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hausgebrauch kommen wir mit diese" & _
            "n einprägsamen vier Werten " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bereits sehr weit. Es sind die Wassermengen, die e" & _
            "in Kubikmeter " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luft bei den jeweiligen Temperaturen maximal aufzu" & _
            "nehmen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vermag. Man spricht hier von Sättigungskonzentration: 1 m³ Luft " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "besitzt also bei 20°C eine Sättigun" & _
            "gskonzentration von rund 17 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "g/m³ Wasser." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Häufig wird die" & _
            " Konzentration auch in Gramm Wasser pro " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kilogramm Luft angegeben. 1 m³ trockene Luft wiegt " & _
            "bei " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Normaldruck und 0°C etwa 1,25 kg und bei 25°C etwa 1,15 kg, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wodurch sich etwas andere Zahlenwerte" & _
            " ergeben als wenn man in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "g/m³ rechnet. Feuchte Luft ist im übrigen ein klein " & _
            "wenig leichter als " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trockene. Der Grund hierfür liegt in der geringeren Molekülmasse " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "von Wasser gegenüber den anderen Luftbes" & _
            "tandteilen. Da nach " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "den Gasgesetzen bei gleicher Temperatur die Zahl der" & _
            " Teilchen in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "einem bestimmten Volumen konstant ist, ist feuchte Luft et" & _
            "was " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "leichter. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nehmen wir diesen Kubikmeter Luf" & _
            "t mit 17 g/m³ Wasser bei 20°C " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und stecken ihn in einen dichten Glaswürfel mit 1 m" & _
            " Kantenlänge. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die Luft im Würfel ist maximal gesättigt und könnte kein " & _
            "weiteres " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wasser aufnehmen, man spricht auch von 100 % relative " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luftfeuchtigkeit (rF). Nun erwärmen wir" & _
            " den Würfel auf 30°C (und " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "vernachlässigen dabei, dass hierdurch der Druck steige" & _
            "n würde): " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bei 30°C kann die Luft 30 g Wasser aufnehmen. Da wir nur " & _
            "17 g " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wasser im Würfel haben, könnte die Luft also noch weitere" & _
            " 13 g " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wasser aufnehmen. Die Luft wäre nicht mehr gesättigt, sonde" & _
            "rn " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "enthielte nur einen Teil (17 g) der maximalen Sättigungsm" & _
            "enge " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(30g), in Prozent ausgedrückt: 57% der maximalen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sättigungsmenge. Man spricht dann von 5" & _
            "7% relative " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luftfeuchtigkeit. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der Ausdruck ""rela" & _
            "tive Luftfeuchtigkeit"" bezeichnet also den " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "relativen Sättigungsgrad der Luft, also wie vie" & _
            "l Prozent der bei " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dieser Temperatur maximalen Sättigungsmenge an Wasse" & _
            "r gerade " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in der Luft vorhanden sind. (Wissenschaftlich definiert" & _
            " ist ""relative " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luftfeuchtigkeit"" das Verhältnis des Wasserdampfpartia" & _
            "ldrucks zum " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sättigungsdampfdruck Für das Verständnis genügt uns " & _
            "aber die " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "anschaulichere Variante)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Um aus" & _
            "zudrücken, ob Luft trocken oder feucht ist, ist die ""relative " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luftfeuchtigkeit"" weitaus" & _
            " aussagekräftiger als die absolute " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luftfeuchtigkeit in Gramm Wasser pro Kilogramm L" & _
            "uft. Würde uns " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "jemand mitteilen, die Luft am Urlaubsort enthalte 5 " & _
            "g Wasser pro " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kg, so könnte dies bei bei 0°C sehr hohe Luftfeuchtigkeit" & _
            ", bei 30°C " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "aber sehr trockenes Klima bedeuten. Wir wüssten nicht," & _
            " ob wir uns " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dort wohlfühlen, ob unsere Zeltstangen verrosten oder unser" & _
            "e " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Haare austrocknen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Obwohl die in der Luft enthaltene Wassermenge mit" & _
            " 0,1 - 3 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gewichtsprozent nur gering ist, beeinflusst die Luftfeu" & _
            "chtigkeit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unser Wohlbefinden entscheidend: Da trockene Luft noch viel " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "zusätzliches Wasser aufnehmen kann, fällt e" & _
            "s unserem Körper " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "leicht, durch Verdunsten von Wasser seine Körpertemperatur" & _
            " zu " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "regulieren, während uns bei hoher Luftfeuchtigkeit der Sc" & _
            "hweiß auf " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "der Haut kleben bleibt. Bei sehr trockenem und warmem Kli" & _
            "ma " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Wüstenklima, Heizungsluft) verlieren wir dagegen zu viel Wa" & _
            "sser " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "und bekommen trockene Schleimhäute. In Innenräumen fühlt" & _
            " sich " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "der Mensch normalerweise im Bereich von 35 - 65 % relativer" & _
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luftfeuchtigkeit am wohlsten." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Auch für die Kunstw" & _
            "erke ist die relative Luftfeuchtigkeit der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "entscheidende Faktor; wie viel Gramm Wasser pro m³" & _
            " Luft dies " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "letztendlich sind, ist nebensächlich. Das ""Arbeiten"" von " & _
            "Holz, also " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "das Schwinden und Quellen, wird weitestgehend von der rel" & _
            "ativen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luftfeuchtigkeit bestimmt. Auch die Frage, ob Eisen rostet o" & _
            "der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nicht, hängt von der relativen Luftfeuchtigkeit ab. Die Tempera" & _
            "tur " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bestimmt dann lediglich, wie schnell das Rosten voranschreit" & _
            "et." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kehren wir zu unserem Glaswürfel m" & _
            "it 17 g Wasserdampf zurück. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wir haben ihn auf 30°C erwärmt, wodurch eine relative" & _
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luftfeuchtigkeit von 57% entstand. Nun kühlen wir den Würfel " & _
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "langsam ab. Die relative Luftfeuchtigkeit wird beim Abkühlen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wieder ansteigen, bis sie bei 20°C wieder 100%, al" & _
            "so die maximale " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sättigung erreicht. Kühlen wir den Würfel nun noch weit" & _
            "er, also auf " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unterhalb von 20°C, enthält der Glaswürfel plötzlich mehr" & _
            " Wasser, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "als die Luft darin aufnehmen kann. Was geschieht? Nun be" & _
            "ginnt " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wasser zu kondensieren und als Tau niederzuschlagen. Tau, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nebel und Hauch entstehen, wenn eine Luf" & _
            "tmenge so weit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "abgekühlt wird, bis die Luft mehr Wasser enthält als s" & _
            "ie bei dieser " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Temperatur in gasiger Form aufnehmen kann. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kondensationsentfeuchtungsgerät" & _
            "e beruhen genau auf diesem " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Prinzip: Die angesaugte Luft wird abgekühlt und auf d" & _
            "en " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kühlschlangen bildet sich Tau, der in eine Wanne oder eine" & _
            "n " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ablauf abgeführt wird. Die somit entfeuchtete Luft wird wie" & _
            "der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "erwärmt und dem Raum zugeführt." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Bei unserem Glaswürfe" & _
            "l war also 20°C die kritische Temperatur, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unterhalb der beim Abkühlen sofort Tauniederschlag stattf" & _
            "and. D.h. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "der sogenannte Taupunkt liegt hier direkt unterhalb von" & _
            " 20°C. Mit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Taupunkt oder Taupunkttemperatur wird die Temperatur " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bezeichnet, bei der beim Abkühlen einer Lu" & _
            "ftmenge erstmals Tau " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "niederschlägt. Die sehr genauen Taupunkthygrometer " & _
            "messen, bei " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "welcher Temperatur auf einem allmählich gekühlten Spiege" & _
            "l ein " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "erster Tauniederschlag festzustellen ist. Aus dieser Tempera" & _
            "tur und " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "der Ausgangstemperatur lässt sich die relative Luftfeuchti" & _
            "gkeit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ermitteln." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fassen wir zusammen: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wird" & _
            " eine Luftmenge erwärmt, so sinkt die relative Luftfeuchtigkeit. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Aus diesem Grund sind beheizt" & _
            "e Innenräume im Winter so trocken: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Die kalte Winterluft enthält, obwohl ihre relative Lu" & _
            "ftfeuchtigkeit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "u.U. hoch ist, nur sehr wenig Wasser. Gelangt diese Luft in die " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Innenräume, erwärmt sie s" & _
            "ich, wodurch die relative Luftfeuchtigkeit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stark sinkt, typischerweise bis auf 20 - 30 % rF." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Umgekehrt s" & _
            "teigt die relative Luftfeuchtigkeit, wenn Luft abgekühlt " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wird. Ein häufig gemachter Fehler ist, einen " & _
            "feuchten Keller im " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sommer durch Lüften trocknen zu wollen. Es leuchtet ein," & _
            " dass das " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gegenteil des gewünschten Effekts eintreten wird: die warme" & _
            " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sommerluft enthält sehr viel Wasser. Dringt die Luft in den Kel" & _
            "ler, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "kühlt sie sich ab - die relative Luftfeuchtigkeit steigt auf" & _
            " sehr hohe " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Werte. Unter Umständen wird sogar die Taupunkttemperatur " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "unterschritten, sodass sich auf den Kell" & _
            "erwänden Kondenswasser " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "bildet." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & _
            Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Einen weit geringeren Einfluss als die Temperatur besitzt der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Luftdruck. Wird Luft zu" & _
            "sammengepresst, kondensiert u.U. ein Teil " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "des enthaltenen Wassers, da 1 m³ unabhängig vom Dr" & _
            "uck eben " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "nur eine bestimmte Menge Wasser aufnehmen kann (Padfield" & _
            "). Aus " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "diesem Grund werden bei Druckluftkompressoren häufig " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wasserabscheider nachgeschaltet, die das e" & _
            "ntstehende " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Kondensat abführen. Die Luftdruckschwankungen im Muse" & _
            "um " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "spielen dagegen nur eine geringe Rolle." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nicht unerwähnt bleib" & _
            "en sollte, dass beim Verdunsten von Wasser " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Energie benötigt wird (Verdunstungskälte), die beim" & _
            " Kondensieren " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wieder frei wird (Kondensationswärme), und zwar eine" & _
            " ganze " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Menge. Wie wir vom Wasserkochen wissen, erreicht unser " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wasserkocher relativ schnell die Temperatur v" & _
            "on 100°C, braucht " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "dann aber etwa sechsmal länger, also sechsmal mehr Energ" & _
            "ie, bis " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "er alles Wasser verdampft hat (519 cal/g)." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verdunstet in" & _
            " einem Raum eine bestimmte Menge Wasser, so steigt " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "die relative Luftfeuchtigkeit, während gleichzeitig die Temperatur " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "sinkt. Dieser Vorgang benötigt keinerlei Ener" & _
            "gie von außen und " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "stellt in der Klimatechnik einen Idealfall dar, die adibate " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Befeuchtung, wo ein Raumklima prakt" & _
            "isch ohne Energiezufuhr " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "verändert wird." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Wie wir vom " & _
            "Wäschetrocknen wissen, verdunstet Wasser in " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "trockener Luft schneller als in feuchter. Aufgrund der " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Verdunstungskälte ist bei trockener Luft ist daher auch eine " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "schnellere Abkühlung zu verze" & _
            "ichnen. Dieser Effekt wird beim " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Psychrometer zur Messung der relativen Luftfeuchtigkeit " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "he" & _
            "rangezogen.  "
        '
        'Form7
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(384, 266)
        Me.Controls.Add(Me.TextBox1)
        Me.Name = "Form7"
        Me.Text = "Form7"
        Me.ResumeLayout(False)

    End Sub

End Class
