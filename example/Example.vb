''' <summary>
''' Prints the pixel size of each embedded bitmap to the console. Main first applies an optional
''' culture from the first argument, then hands each display name and resource property value to
''' Show, one line per image.
''' </summary>
Module Example

    Sub Main(args As String())
        ' The culture is set before any property is read, so every lookup below uses it.
        If args.Length > 0 Then My.Resources.Culture = New CultureInfo(args(0))
        Show("1zu160", My.Resources._1zu160)
        Show("1zu1601", My.Resources._1zu1601)
        Show("DE", My.Resources.DE)
        Show("Flagge-Deutschland", My.Resources.Flagge_Deutschland)
        Show("Flagge-Grossbritannien", My.Resources.Flagge_Grossbritannien)
        Show("Flagge-Niederlande", My.Resources.Flagge_Niederlande)
        Show("Flagge-Polen", My.Resources.Flagge_Polen)
        Show("fsh0", My.Resources.fsh0)
        Show("fsh1", My.Resources.fsh1)
        Show("fsh11", My.Resources.fsh11)
        Show("help24", My.Resources.help24)
        Show("Logo-1zu160", My.Resources.Logo_1zu160)
        Show("Lok2", My.Resources.Lok2)
        Show("Minitrix", My.Resources.Minitrix)
        Show("Morop", My.Resources.Morop)
    End Sub

    Private Sub Show(name As String, image As Bitmap)
        ' Writes a line such as name: WIDTHxHEIGHT; a Nothing image would throw here.
        Console.WriteLine("{0}: {1}x{2}", name, image.Width, image.Height)
    End Sub

End Module
