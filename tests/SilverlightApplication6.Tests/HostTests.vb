''' <summary>
''' Drives the host with scripted input lines and checks that unknown or empty names are answered
''' without ending the read loop.
''' </summary>
Public Class HostTests

    <Fact>
    Public Sub UnknownOrEmptyNameIsAnsweredAndTheHostGoesOn()
        Dim output As New StringWriter()
        Console.SetIn(New StringReader("nope" & vbLf & vbLf & "TextBlock1" & vbLf))
        Console.SetOut(output)
        SilverlightHost.Host.Main()
        Dim collapsed = "Collapsed: ebiten yasaiten tamago jakoten agemaki"
        ' SkipLast drops the empty piece after the final newline.
        Assert.Equal({collapsed, "no element named nope", "no element named ", collapsed},
                     output.ToString().Split(Environment.NewLine).SkipLast(1).ToArray())
    End Sub

End Class
