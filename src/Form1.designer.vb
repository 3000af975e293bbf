<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Private Sub InitializeComponent()
        MnuSpiel_neu = New ToolStripMenuItem("Neues Spiel")
        ToolStripSeparator1 = New ToolStripSeparator
        MnuSpiel_Ende = New ToolStripMenuItem("Ende")
        MnuSpiele = New ToolStripMenuItem("Spiel", Nothing, MnuSpiel_neu, ToolStripSeparator1, MnuSpiel_Ende)
        MnuSound_an = New ToolStripMenuItem("an") With {.Checked = True}
        MnuSound_aus = New ToolStripMenuItem("aus")
        MnuSounds = New ToolStripMenuItem("Sound", Nothing, MnuSound_an, MnuSound_aus)
        MnuInfo_anleitung = New ToolStripMenuItem("Anleitung")
        ToolStripSeparator2 = New ToolStripSeparator
        MnuInfo_allgemein = New ToolStripMenuItem("Allgemein")
        MnuInformation = New ToolStripMenuItem("Information", Nothing, MnuInfo_anleitung, ToolStripSeparator2, MnuInfo_allgemein)
        MenuStrip1 = New MenuStrip
        MenuStrip1.Items.AddRange({MnuSpiele, MnuSounds, MnuInformation})
        Controls.Add(MenuStrip1)
        Setze(New GroupBox, "GroupBox2", "Begriff", Me, 12, 30, 536, 50)
        Setze(New GroupBox, "GroupBox1", "Buchstaben", Me, 12, 85, 536, 85)
        For i = 0 To 25
            If i < 15 Then Setze(New TextBox With {.ReadOnly = True}, "Txt" & i, "", GroupBox2, 10 + i * 34, 20, 30, 20)
            AddHandler Setze(New Button, "Cmd" & Chr(65 + i), Chr(65 + i), GroupBox1, 10 + (i Mod 13) * 40, 20 + (i \ 13) * 30, 36, 26).Click, AddressOf Buchstabe
        Next
        Setze(New GroupBox, "GroupBox3", "Stufe", Me, 12, 175, 150, 95)
        Setze(New RadioButton With {.Checked = True}, "RadioButton1", "leicht", GroupBox3, 10, 20, 120, 22)
        Setze(New RadioButton, "RadioButton2", "mittel", GroupBox3, 10, 42, 120, 22)
        Setze(New RadioButton, "RadioButton3", "schwer", GroupBox3, 10, 64, 120, 22)
        Setze(New TextBox, "TxtBegriff", "", Me, 180, 185, 240, 20)
        Setze(New Button, "CmdBegriff", "Begriff raten", Me, 430, 183, 118, 24)
        Setze(New Label, "Label1", "Fehler:", Me, 180, 215, 50, 20)
        Setze(New Label, "LblAktuell", "0", Me, 230, 215, 40, 20)
        Setze(New Label, "LblInfo", "", Me, 180, 245, 240, 20)
        Setze(New Button, "CmdEnde", "Ende", Me, 430, 243, 118, 24)
        LstAlle = New ListBox
        LstAlle.Items.AddRange(New Object() {"HAUS", "SCHMETTERLING", "BAUM", "AUTO", "BLUME", "SONNE", "KATZE", "APFEL", "TISCH", "FAHRRAD"})
        AcceptButton = CmdBegriff
        ClientSize = New Size(560, 280)
        Text = "Begriffe raten"
    End Sub

    'Gibt c Text und Lage, fügt es in ziel ein und setzt das Feld name.
    Private Function Setze(c As Control, name As String, text As String, ziel As Control, x As Integer, y As Integer, breite As Integer, hoehe As Integer) As Control
        c.Text = text
        c.SetBounds(x, y, breite, hoehe)
        ziel.Controls.Add(c)
        GetType(Form1).GetProperty(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Me, c, Nothing)
        Return c
    End Function

    Friend WithEvents CmdBegriff As Button
    Friend WithEvents CmdEnde As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents MnuSpiel As ToolStripMenuItem
    Friend WithEvents MnuSound As ToolStripMenuItem
    Friend WithEvents MnuStufe As ToolStripMenuItem
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Txt2 As TextBox
    Friend WithEvents Txt1 As TextBox
    Friend WithEvents Txt0 As TextBox
    Friend WithEvents Txt5 As TextBox
    Friend WithEvents Txt4 As TextBox
    Friend WithEvents Txt3 As TextBox
    Friend WithEvents Txt10 As TextBox
    Friend WithEvents Txt9 As TextBox
    Friend WithEvents Txt8 As TextBox
    Friend WithEvents Txt7 As TextBox
    Friend WithEvents Txt6 As TextBox
    Friend WithEvents Txt14 As TextBox
    Friend WithEvents Txt13 As TextBox
    Friend WithEvents Txt12 As TextBox
    Friend WithEvents Txt11 As TextBox
    Friend WithEvents CmdA As Button
    Friend WithEvents CmdC As Button
    Friend WithEvents CmdB As Button
    Friend WithEvents CmdD As Button
    Friend WithEvents CmdG As Button
    Friend WithEvents CmdF As Button
    Friend WithEvents CmdE As Button
    Friend WithEvents CmdH As Button
    Friend WithEvents CmdI As Button
    Friend WithEvents CmdK As Button
    Friend WithEvents CmdJ As Button
    Friend WithEvents CmdM As Button
    Friend WithEvents CmdL As Button
    Friend WithEvents CmdP As Button
    Friend WithEvents CmdO As Button
    Friend WithEvents CmdN As Button
    Friend WithEvents CmdR As Button
    Friend WithEvents CmdQ As Button
    Friend WithEvents CmdW As Button
    Friend WithEvents CmdV As Button
    Friend WithEvents CmdU As Button
    Friend WithEvents CmdT As Button
    Friend WithEvents CmdS As Button
    Friend WithEvents CmdY As Button
    Friend WithEvents CmdX As Button
    Friend WithEvents CmdZ As Button
    Friend WithEvents LblInfo As Label
    Friend WithEvents Pic0 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents LblEnde As Label
    Friend WithEvents LblAktuell As Label
    Friend WithEvents LblAlle As Label
    Friend WithEvents LstAlle As ListBox
    Friend WithEvents LstPosition As ListBox
    Friend WithEvents TxtBegriff As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents MnuSpiele As ToolStripMenuItem
    Friend WithEvents MnuSounds As ToolStripMenuItem
    Friend WithEvents MnuInformation As ToolStripMenuItem
    Friend WithEvents MnuSpiel_neu As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents MnuSpiel_Ende As ToolStripMenuItem
    Friend WithEvents MnuInfo_anleitung As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents MnuInfo_allgemein As ToolStripMenuItem
    Friend WithEvents MnuSound_an As ToolStripMenuItem
    Friend WithEvents MnuSound_aus As ToolStripMenuItem
    Friend WithEvents LblInfoPunkt As Label
    Friend WithEvents Label4 As Label
End Class
