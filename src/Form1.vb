''' <summary>
''' Controls, WithEvents fields and Dispose are declared in the designer partial.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Secret term for the current round. A typed guess counts as correct only if this equals the
    ''' upper-cased input.
    ''' </summary>
    Private Begriff As String

    ''' <summary>
    ''' Also runs when a difficulty radio button is clicked, so changing the difficulty starts a new
    ''' round.
    ''' </summary>
    Private Sub NeuesSpiel() Handles MyBase.Load, MnuSpiel_neu.Click, RadioButton1.Click, RadioButton2.Click, RadioButton3.Click
        Randomize()
        ' Int(Rnd() * Count) gives an index from 0 to Count-1; with 10 items, Rnd() = 0.97 gives
        ' index 9.
        Begriff = LstAlle.Items(Int(Rnd() * LstAlle.Items.Count))
        For i = 0 To 14
            GroupBox2.Controls(i).Text = ""
            ' GroupBox2's first 15 controls are letter slots, indexed by position in the term.
            ' Slots past the term's length are hidden.
            GroupBox2.Controls(i).Visible = i < Len(Begriff)
        Next
        Freigeben(True)
        LblInfo.Text = ""
        TxtBegriff.Text = ""
        LblAktuell.Text = "0"
    End Sub

    Private Sub Buchstabe(sender As Object, e As EventArgs)
        ' Disabling the clicked button stops the same letter being played twice.
        sender.Enabled = False
        Zug(sender.Text, InStr(Begriff, sender.Text) > 0)
    End Sub

    Private Sub BegriffRaten() Handles CmdBegriff.Click
        If TxtBegriff.Text = "" Then
            LblInfo.Text = "Bitte einen Begriff eingeben!"
        ElseIf UCase(TxtBegriff.Text) = Begriff Then
            Zug(Begriff, True)
        Else
            ' A wrong guess counts as one miss. The empty string matches no letter, so nothing is
            ' revealed.
            Zug("", False)
        End If
        TxtBegriff.Text = ""
    End Sub

    'Ohne Treffer ein Fehler; deckt die Buchstaben aus zeichen auf.
    Private Sub Zug(zeichen As String, treffer As Boolean)
        If Not treffer Then
            LblAktuell.Text = Val(LblAktuell.Text) + 1
            If MnuSound_an.Checked Then Beep()
        End If
        ' The loss limit is 9, 6 or 3 misses. On the third setting, the third miss makes 3 >= 3.
        Dim verloren = Val(LblAktuell.Text) >= IIf(RadioButton1.Checked, 9, IIf(RadioButton2.Checked, 6, 3))
        Dim offen = False
        For i = 0 To Len(Begriff) - 1
            ' A loss fills every slot, so offen stays False and the round ends.
            If verloren Or InStr(zeichen, Begriff(i)) > 0 Then GroupBox2.Controls(i).Text = Begriff(i)
            If GroupBox2.Controls(i).Text = "" Then offen = True
        Next
        If Not offen Then
            LblInfo.Text = IIf(verloren, "Verloren!", "Gewonnen!")
            Freigeben(False)
        End If
    End Sub

    Private Sub Freigeben(frei As Boolean)
        For Each c As Control In GroupBox1.Controls
            c.Enabled = frei
        Next
        CmdBegriff.Enabled = frei
    End Sub

    Private Sub Sound(sender As Object, e As EventArgs) Handles MnuSound_an.Click, MnuSound_aus.Click
        ' Keeps exactly one sound menu item checked.
        MnuSound_an.Checked = sender Is MnuSound_an
        MnuSound_aus.Checked = sender Is MnuSound_aus
    End Sub

    Private Sub Anleitung() Handles MnuInfo_anleitung.Click
        MsgBox("Buchstaben klicken oder den Begriff eingeben. Fehler: leicht 9, mittel 6, schwer 3.")
    End Sub

    Private Sub Allgemein() Handles MnuInfo_allgemein.Click
        MsgBox("Begriffe raten mit " & LstAlle.Items.Count & " Begriffen")
    End Sub

    Private Sub Ende() Handles CmdEnde.Click, MnuSpiel_Ende.Click
        Close()
    End Sub

End Class
