Imports System.IO

Public Class HelpTests

    ' Under the test host Application.StartupPath is the host's folder, not the program's, so the
    ' file is looked for beside WCal2018.exe and HelpProvider1 is checked for its name in
    ' StartupPath, as the "?" handler builds it.
    <Fact>
    Sub The_help_file_stands_next_to_the_program_and_F1_names_it()
        Dim help = Path.Combine(Path.GetDirectoryName(New Uri(GetType(WCal2018.WC2018).Assembly.CodeBase).LocalPath), "WCal Help.chm")
        Assert.Equal("ITSF", System.Text.Encoding.ASCII.GetString(File.ReadAllBytes(help), 0, 4))
        Using f As New WCal2018.WC2018
            Assert.Equal(Application.StartupPath & "\WCal Help.chm", Part(Of HelpProvider)(f, "HelpProvider1").HelpNamespace)
        End Using
    End Sub

End Class
