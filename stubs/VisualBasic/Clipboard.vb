' Stand-in for My.Computer.Clipboard of Visual Basic's run-time library, with only the members that this
' program calls. Mono's X11 clipboard gives no pictures (and takes text for one), so under Mono (Unix)
' ContainsImage and GetImage read the X clipboard's PNG through Debian's xclip; everything else, and all of
' it on Windows, hands on to System.Windows.Forms.Clipboard.
Imports System.IO

Namespace My

    Partial Friend Class MyComputer
        Private ReadOnly m_Clipboard As New ClipboardProxy

        Public Shadows ReadOnly Property Clipboard As ClipboardProxy
            Get
                Return m_Clipboard
            End Get
        End Property
    End Class

    Friend Class ClipboardProxy
        Private ReadOnly OnUnix As Boolean = Environment.OSVersion.Platform = PlatformID.Unix

        Public Sub Clear()
            System.Windows.Forms.Clipboard.Clear()
        End Sub

        Public Function GetText() As String
            Return System.Windows.Forms.Clipboard.GetText()
        End Function

        Public Sub SetText(ByVal text As String)
            System.Windows.Forms.Clipboard.SetText(text)
        End Sub

        Public Function ContainsImage() As Boolean
            If Not OnUnix Then Return System.Windows.Forms.Clipboard.ContainsImage()
            Return Text.Encoding.ASCII.GetString(Xclip("TARGETS")).Split({vbLf}, StringSplitOptions.None).Contains("image/png")
        End Function

        Public Function GetImage() As Image
            If Not OnUnix Then Return System.Windows.Forms.Clipboard.GetImage()
            Dim png = Xclip("image/png")
            If png.Length = 0 Then Return Nothing
            Return Image.FromStream(New MemoryStream(png))
        End Function

        ''' <summary>
        ''' What the X clipboard offers as the target. When this program holds the clipboard, it answers
        ''' xclip from its own message loop, so messages keep flowing while xclip runs; after two seconds
        ''' it is ended and nothing is offered.
        ''' </summary>
        Private Function Xclip(ByVal target As String) As Byte()
            Dim info As New ProcessStartInfo("xclip", "-selection clipboard -t " & target & " -o")
            info.UseShellExecute = False
            info.RedirectStandardOutput = True
            info.RedirectStandardError = True
            Dim offered As New MemoryStream
            Using xclipProcess = Process.Start(info)
                Dim reading = xclipProcess.StandardOutput.BaseStream.CopyToAsync(offered)
                Dim waited = Stopwatch.StartNew()
                Do Until xclipProcess.WaitForExit(10)
                    System.Windows.Forms.Application.DoEvents()
                    If waited.ElapsedMilliseconds > 2000 Then
                        xclipProcess.Kill()
                        Return {}
                    End If
                Loop
                reading.Wait()
                If xclipProcess.ExitCode <> 0 Then Return {}
            End Using
            Return offered.ToArray()
        End Function
    End Class

End Namespace
