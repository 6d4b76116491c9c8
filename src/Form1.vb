''' <summary>
''' Drives a radio through Hamlib's rigctld over TCP. Each button or menu handler puts a text
''' command into PovelSDR, calls SendHamLib, and may then read the reply left in OdpovedTCP. Button5
''' tunes to the kHz value typed in TextBox1, Button6 reads the current frequency back into TextBox1
''' in kHz, and the menu items set the mode and passband. Because command and reply travel through
''' shared fields, a handler must set PovelSDR before calling SendHamLib and read OdpovedTCP only
''' after it returns.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' PovelSDR holds the pending command, OdpovedTCP the last reply, and FvfoSDR the frequency
    ''' text Button6 parses; each is overwritten on every use.
    ''' </summary>
    Dim PovelSDR, OdpovedTCP, FvfoSDR As String

    ' Sends PovelSDR as one line to rigctld on this machine, on the port set in NumericUpDown1,
    ' and keeps its reply line, newline included, in OdpovedTCP.
    Private Sub SendHamLib()
        ' Each call opens and closes its own connection; if nothing listens on the port, the
        ' constructor throws into the calling handler.
        Using Klient As New System.Net.Sockets.TcpClient("localhost", NumericUpDown1.Value)
            Dim Zapis As New System.IO.StreamWriter(Klient.GetStream())
            Zapis.Write(PovelSDR & vbLf)
            ' StreamWriter buffers, so without this flush the command would never leave and
            ' ReadLine would wait indefinitely.
            Zapis.Flush()
            ' ReadLine blocks the UI thread until rigctld answers; if the stream ends first it
            ' returns Nothing, and the concatenation leaves just the newline.
            OdpovedTCP = New System.IO.StreamReader(Klient.GetStream()).ReadLine() & vbLf
        End Using
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' TextBox1 is read as kHz, and appending three zeros gives Hz, so 145500 becomes "F
        ' 145500000"; the text is sent unchecked.
        PovelSDR = "F " & TextBox1.Text & "000"
        SendHamLib()
        ' The window title shows the last tuning command sent.
        Me.Text = PovelSDR
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        PovelSDR = "f "
        SendHamLib()
        ' The reply's last character, its newline, is dropped before parsing.
        FvfoSDR = OdpovedTCP.Substring(0, OdpovedTCP.Length - 1)
        ' These checks drop the last three digits of a 4- to 9-digit Hz value, giving whole kHz:
        ' "145500000" has length 9 and becomes "145500". Each cut shortens the text by three, so
        ' no later check matches again. Lengths outside 4 to 9, such as 1 GHz and up, stay in Hz.
        If FvfoSDR.Length = 4 Then FvfoSDR = FvfoSDR.Substring(0, 1)
        If FvfoSDR.Length = 5 Then FvfoSDR = FvfoSDR.Substring(0, 2)
        If FvfoSDR.Length = 6 Then FvfoSDR = FvfoSDR.Substring(0, 3)
        If FvfoSDR.Length = 7 Then FvfoSDR = FvfoSDR.Substring(0, 4)
        If FvfoSDR.Length = 8 Then FvfoSDR = FvfoSDR.Substring(0, 5)
        If FvfoSDR.Length = 9 Then FvfoSDR = FvfoSDR.Substring(0, 6)
        TextBox1.Text = FvfoSDR
    End Sub

    ''' <summary>
    ''' Each menu handler sends rigctld's M command with a mode name and a passband width in Hz,
    ''' here 50 kHz; the reply is not used.
    ''' </summary>
    Private Sub WFM50KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WFM50KHzToolStripMenuItem.Click
        PovelSDR = "M WFM 50000"
        SendHamLib()
    End Sub

    Private Sub WFM100KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WFM100KHzToolStripMenuItem.Click
        PovelSDR = "M WFM 100000"
        SendHamLib()
    End Sub

    Private Sub WFM150KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WFM150KHzToolStripMenuItem.Click
        PovelSDR = "M WFM 150000"
        SendHamLib()
    End Sub

    Private Sub WFM200KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WFM200KHzToolStripMenuItem.Click
        PovelSDR = "M WFM 200000"
        SendHamLib()
    End Sub

    Private Sub AM4KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AM4KHzToolStripMenuItem.Click
        PovelSDR = "M AM 4000"
        SendHamLib()
    End Sub

    Private Sub AM5KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AM5KHzToolStripMenuItem.Click
        PovelSDR = "M AM 5000"
        SendHamLib()
    End Sub

    Private Sub AM9KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AM9KHzToolStripMenuItem.Click
        PovelSDR = "M AM 9000"
        SendHamLib()
    End Sub

    ''' <summary>
    ''' 6250 Hz is the 6.25 kHz passband.
    ''' </summary>
    Private Sub FM625KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FM625KHzToolStripMenuItem.Click
        PovelSDR = "M FM 6250"
        SendHamLib()
    End Sub

    Private Sub FM10KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FM10KHzToolStripMenuItem.Click
        PovelSDR = "M FM 10000"
        SendHamLib()
    End Sub

    Private Sub FM125KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FM125KHzToolStripMenuItem.Click
        PovelSDR = "M FM 12500"
        SendHamLib()
    End Sub

    Private Sub FM15KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FM15KHzToolStripMenuItem.Click
        PovelSDR = "M FM 15000"
        SendHamLib()
    End Sub

    Private Sub LSB27KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LSB27KHzToolStripMenuItem.Click
        PovelSDR = "M LSB 2700"
        SendHamLib()
    End Sub

    Private Sub LSB40KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LSB40KHzToolStripMenuItem.Click
        PovelSDR = "M LSB 4000"
        SendHamLib()
    End Sub

    Private Sub USB1KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USB1KHzToolStripMenuItem.Click
        PovelSDR = "M USB 1000"
        SendHamLib()
    End Sub

    Private Sub USB22KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USB22KHzToolStripMenuItem.Click
        PovelSDR = "M USB 2200"
        SendHamLib()
    End Sub

    Private Sub USB27KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USB27KHzToolStripMenuItem.Click
        PovelSDR = "M USB 2700"
        SendHamLib()
    End Sub

    Private Sub USB4KHzToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles USB4KHzToolStripMenuItem.Click
        PovelSDR = "M USB 4000"
        SendHamLib()
    End Sub

    ''' <summary>
    ''' Puts the caret after any existing text with nothing selected, so typing appends to it rather
    ''' than replacing it.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.SelectionLength = 0
        TextBox1.SelectionStart = TextBox1.Text.Length
    End Sub
End Class
