Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ' Form1 as the program's start creates it, shown, talking to the given rig.
    Private Shared Function Panel(Radio As Rig) As Form1
        Dim Okno As New Form1()
        Okno.Show()
        ' Setting the port box to this rig's port is what points the form's later commands at this
        ' daemon rather than at another running one.
        Okno.NumericUpDown1.Value = Radio.Port
        Return Okno
    End Function

    <Fact>
    Public Sub StartLeavesCaretAfterPresetFrequency()
        Using Okno As New Form1()
            Okno.Show()
            Assert.Equal("100000", Okno.TextBox1.Text)
            ' Caret position 6 equals the length of "100000", so the caret sits at the end of the
            ' preset text with nothing selected.
            Assert.Equal(6, Okno.TextBox1.SelectionStart)
            Assert.Equal(0, Okno.TextBox1.SelectionLength)
        End Using
    End Sub

    <Fact>
    Public Sub ESetsTypedKilohertz()
        Using Radio As New Rig(), Okno = Panel(Radio)
            Okno.TextBox1.Text = "7100"
            Okno.Button5.PerformClick()
            ' The frequency is read back from the rig over its own connection, so this checks what
            ' the daemon holds: 7100 kHz typed becomes 7100000 Hz.
            Assert.Equal("7100000", Radio.Ask("f"))
            ' The form's title is expected to echo the set command in hertz.
            Assert.Equal("F 7100000", Okno.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("145500000", "145500")>
    <InlineData("1296000000", "1296000000")>
    Public Sub RReadsFrequencyInKilohertzWhenFourToNineDigits(Hertz As String, Shown As String)
        Using Radio As New Rig(), Okno = Panel(Radio)
            ' The frequency is set directly on the rig, outside the form, so the R button has
            ' something to read back.
            Radio.Ask("F " & Hertz)
            Okno.Button6.PerformClick()
            Assert.Equal(Shown, Okno.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachModeItemSetsItsModeAndPassband()
        Using Radio As New Rig(), Okno = Panel(Radio)
            Dim Items As New Dictionary(Of ToolStripMenuItem, String) From {
                {Okno.AM4KHzToolStripMenuItem, "AM 4000"}, {Okno.AM5KHzToolStripMenuItem, "AM 5000"},
                {Okno.AM9KHzToolStripMenuItem, "AM 9000"}, {Okno.FM625KHzToolStripMenuItem, "FM 6250"},
                {Okno.FM10KHzToolStripMenuItem, "FM 10000"}, {Okno.FM125KHzToolStripMenuItem, "FM 12500"},
                {Okno.FM15KHzToolStripMenuItem, "FM 15000"}, {Okno.WFM50KHzToolStripMenuItem, "WFM 50000"},
                {Okno.WFM100KHzToolStripMenuItem, "WFM 100000"}, {Okno.WFM150KHzToolStripMenuItem, "WFM 150000"},
                {Okno.WFM200KHzToolStripMenuItem, "WFM 200000"}, {Okno.LSB27KHzToolStripMenuItem, "LSB 2700"},
                {Okno.LSB40KHzToolStripMenuItem, "LSB 4000"}, {Okno.USB1KHzToolStripMenuItem, "USB 1000"},
                {Okno.USB22KHzToolStripMenuItem, "USB 2200"}, {Okno.USB27KHzToolStripMenuItem, "USB 2700"},
                {Okno.USB4KHzToolStripMenuItem, "USB 4000"}}
            For Each Item In Items
                Item.Key.PerformClick()
                ' Two reply lines are asked for because the rig answers with the mode and then the
                ' passband, joined here as, for example, "USB 2700".
                Assert.Equal(Item.Value, Radio.Ask("m", 2))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub PortBoxPicksTheDaemon()
        Using Other As New Rig(), Radio As New Rig(), Okno = Panel(Radio)
            Okno.TextBox1.Text = "3500"
            Okno.Button5.PerformClick()
            Assert.Equal("3500000", Radio.Ask("f"))
            ' The second daemon must still report its starting frequency, which shows the set went
            ' only to the port in the box.
            Assert.Equal("145000000", Other.Ask("f"))
            Radio.Ask("F 14200000")
            Okno.Button6.PerformClick()
            ' 14200000 Hz has eight digits, so it is shown in kilohertz as 14200.
            Assert.Equal("14200", Okno.TextBox1.Text)
        End Using
    End Sub
End Class
