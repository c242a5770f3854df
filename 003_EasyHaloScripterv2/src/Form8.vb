''' <summary>
''' Acts as a launcher menu that opens a numbered form picked in a combo box, or starts external
''' add-on programs from fixed install paths. Choices 1 to 15 each open one form, numbered nineteen
''' higher than the choice.
''' </summary>
Public Class Form8

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The path is absolute and hard-coded, so Process.Start throws if that file is not
        ' installed there.
        System.Diagnostics.Process.Start("C:\Program Files\TalvoVio Production's\Easy Halo Scripter V1.8.2.7\Add-Ons\EHSV2(Add-on CC).exe")
        Me.Close()
        Form1.Close()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Each If is checked on its own against the exact combo box text, so text outside "1" to
        ' "20" opens nothing; for example "3" shows Form22.
        If ComboBox1.Text = "1" Then Form20.Show()
        If ComboBox1.Text = "2" Then Form21.Show()
        If ComboBox1.Text = "3" Then Form22.Show()
        If ComboBox1.Text = "4" Then Form23.Show()
        If ComboBox1.Text = "5" Then Form24.Show()
        If ComboBox1.Text = "6" Then Form25.Show()
        If ComboBox1.Text = "7" Then Form26.Show()
        If ComboBox1.Text = "8" Then Form27.Show()
        If ComboBox1.Text = "9" Then Form28.Show()
        If ComboBox1.Text = "10" Then Form29.Show()
        If ComboBox1.Text = "11" Then Form30.Show()
        If ComboBox1.Text = "12" Then Form31.Show()
        If ComboBox1.Text = "13" Then Form32.Show()
        If ComboBox1.Text = "14" Then Form33.Show()
        If ComboBox1.Text = "15" Then Form34.Show()
        ' Choices 16 to 20 open no form and only show a notice.
        If ComboBox1.Text = "16" Then MsgBox("Unavailable in beta, Use add-on")
        If ComboBox1.Text = "17" Then MsgBox("Unavailable in beta, Use add-on")
        If ComboBox1.Text = "18" Then MsgBox("Unavailable in beta, Use add-on")
        If ComboBox1.Text = "19" Then MsgBox("Unavailable in beta, Use add-on")
        If ComboBox1.Text = "20" Then MsgBox("Unavailable in beta, Use add-on")
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Unlike the handler above, this one closes only this form and leaves Form1 open.
        System.Diagnostics.Process.Start("C:\Program Files\TalvoVio Productions\Easy Halo Scripter V2\Add-Ons\InterMore Add-On\EHSV2+IM+.exe")
        Me.Close()

    End Sub
End Class
