''' <summary>
''' Stand-in for the two emblem image services that the program's addresses name, halo2emblem.ashx
''' and emblem.asp, which can't be reached here. It listens on 127.0.0.1 as the program's HTTP proxy
''' (http_proxy=http://127.0.0.1:PORT), so each request line carries the whole address, and answers
''' with a PNG drawn from the query. Usage: mono EmblemService.exe [port], 8750 by default.
''' </summary>
Module EmblemService
    ' The program's 18 colour list entries, in list order: White, Steel, Red, ... Brown, Tan.
    ReadOnly Colours() As Color = {Color.White, Color.SlateGray, Color.Red, Color.Orange, Color.Gold, Color.Olive, Color.Green, Color.DarkSeaGreen, Color.Cyan, Color.Teal, Color.RoyalBlue, Color.Blue, Color.Violet, Color.Purple, Color.Pink, Color.Crimson, Color.Brown, Color.Tan}

    Sub Main(ByVal args() As String)
        Dim listener As New TcpListener(IPAddress.Loopback, If(args.Length > 0, CInt(args(0)), 8750))
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient()
                Try
                    Answer(client.GetStream())
                Catch ex As Exception
                    Console.Error.WriteLine(ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Answer(ByVal stream As NetworkStream)
        Dim reader As New StreamReader(stream)
        Dim target As String = reader.ReadLine().Split(" "c)(1)
        Do While reader.ReadLine() <> ""
        Loop
        Dim status As String = "200 OK"
        Dim body() As Byte
        Try
            Using picture As Bitmap = Draw(New Uri(target)), png As New MemoryStream()
                picture.Save(png, Imaging.ImageFormat.Png)
                body = png.ToArray()
            End Using
        Catch ex As Exception
            status = "404 Not Found"
            body = Text.Encoding.ASCII.GetBytes(ex.Message)
        End Try
        Dim head() As Byte = Text.Encoding.ASCII.GetBytes("HTTP/1.0 " & status & vbCrLf & "Content-Type: image/png" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        stream.Write(head, 0, head.Length)
        stream.Write(body, 0, body.Length)
    End Sub

    ''' <summary>
    ''' halo2emblem.ashx: s × s (1 × 1 for the s=0 at the size bar's far left), the player colours 0 and 1 split the background at a height set by b,
    ''' and the emblem colours 2 and 3 fill two discs whose width is set by f. A position outside the
    ''' colour lists, such as the -1 of a list not yet set, draws black. emblem.asp: 90 × 90, its
    ''' colours and disc drawn from the characters of gt.
    ''' </summary>
    Private Function Draw(ByVal address As Uri) As Bitmap
        Dim query As New Dictionary(Of String, String)
        For Each pair As String In address.Query.TrimStart("?"c).Split("&"c)
            Dim parts() As String = pair.Split("="c)
            query(parts(0)) = If(parts.Length > 1, Uri.UnescapeDataString(parts(1)), "")
        Next
        Select Case address.AbsolutePath.ToLowerInvariant()
            Case "/stats/halo2emblem.ashx"
                Dim size As Integer = Math.Max(CInt(query("s")), 1)
                Return Paint(size, Colour(query("0")), Colour(query("1")), size * (CInt(query("b")) + 1) \ 33, Colour(query("2")), Colour(query("3")), size * (CInt(query("f")) + 1) \ 65)
            Case "/emblem.asp"
                Dim tag As String = query("gt")
                Dim sum As Integer = 0
                For Each c As Char In tag
                    sum += AscW(c)
                Next
                Return Paint(90, Colour(sum Mod 18), Colour(tag.Length Mod 18), 45, Colour((sum \ 18) Mod 18), Colour(sum Mod 7), 45 + sum Mod 45)
            Case Else
                Throw New ArgumentException("No service at " & address.AbsolutePath)
        End Select
    End Function

    Private Function Paint(ByVal size As Integer, ByVal top As Color, ByVal bottom As Color, ByVal split As Integer, ByVal outer As Color, ByVal inner As Color, ByVal width As Integer) As Bitmap
        Dim picture As New Bitmap(size, size)
        Using g As Graphics = Graphics.FromImage(picture)
            g.Clear(top)
            g.FillRectangle(New SolidBrush(bottom), 0, split, size, size - split)
            g.FillEllipse(New SolidBrush(outer), (size - width) \ 2, (size - width) \ 2, width, width)
            g.FillEllipse(New SolidBrush(inner), (size - width \ 2) \ 2, (size - width \ 2) \ 2, width \ 2, width \ 2)
        End Using
        Return picture
    End Function

    Private Function Colour(ByVal position As Integer) As Color
        Return If(position >= 0 AndAlso position < Colours.Length, Colours(position), Color.Black)
    End Function
End Module
