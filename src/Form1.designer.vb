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
    Friend WithEvents LbLAlle As Label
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
    Friend WithEvents MnuInfo_allgemei As ToolStripMenuItem
    Friend WithEvents MnuSound_an As ToolStripMenuItem
    Friend WithEvents MnuSound_aus As ToolStripMenuItem
    Friend WithEvents LblInfoPunkt As Label
    Friend WithEvents Label4 As Label
End Class
