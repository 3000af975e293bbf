Public Class Tests
    ''' <summary>
    ''' Opens a Form1 whose word list holds only "HAUS" and starts a new game, so each test plays a
    ''' known word.
    ''' </summary>
    Private Function RundeAufHaus() As Form1
        Dim f As New Form1
        f.Show()
        f.LstAlle.Items.Clear()
        f.LstAlle.Items.Add("HAUS")
        f.MnuSpiel_neu.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub RundeGewonnen()
        Dim f = RundeAufHaus()
        Assert.True(f.Txt3.Visible And Not f.Txt4.Visible)
        f.CmdA.PerformClick()
        f.CmdE.PerformClick()
        f.CmdBegriff.PerformClick()
        ' After clicking A and E and then CmdBegriff, Txt0, Txt1 and LblAktuell joined must read
        ' "A1".
        Assert.Equal("A1", f.Txt0.Text & f.Txt1.Text & f.LblAktuell.Text)
        f.TxtBegriff.Text = "MAUS"
        f.CmdBegriff.PerformClick()
        ' A wrong guess, then lowercase "haus", must leave LblAktuell at "2" and report a win.
        f.TxtBegriff.Text = "haus"
        f.CmdBegriff.PerformClick()
        Assert.Equal("2 Gewonnen!", f.LblAktuell.Text & " " & f.LblInfo.Text)
    End Sub

    <Fact>
    Public Sub SchwerVerloren()
        Dim f = RundeAufHaus()
        ' With RadioButton3 chosen, three letter clicks must end the round as lost, showing "S" in
        ' Txt3 and disabling CmdA.
        f.RadioButton3.PerformClick()
        f.CmdB.PerformClick()
        f.CmdC.PerformClick()
        f.CmdD.PerformClick()
        Assert.Equal("S Verloren!", f.Txt3.Text & " " & f.LblInfo.Text)
        Assert.False(f.CmdA.Enabled)
    End Sub

    <Fact>
    Public Sub SoundUndEnde()
        Dim f = RundeAufHaus()
        ' Each sound item must clear the other's Checked state.
        f.MnuSound_aus.PerformClick()
        Assert.False(f.MnuSound_an.Checked)
        f.MnuSound_an.PerformClick()
        Assert.True(f.MnuSound_an.Checked And Not f.MnuSound_aus.Checked)
        f.CmdEnde.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
