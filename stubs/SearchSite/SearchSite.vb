' Stand-in for the product search site, which cannot be reached from these machines. It answers
' search.aspx?find_spec=<product ID> on a loopback port with a results page built from catalog.txt,
' in the markup the program's line items read; the program reaches it as its HTTP proxy.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Public Module SearchSite

    ''' <summary>Serves on 127.0.0.1 at the port given (8089 if none) until stopped.</summary>
    Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, Integer.Parse(args(0)), 8089)
        Console.WriteLine("Product search stand-in on 127.0.0.1:" & port)
        Serve(New TcpListener(IPAddress.Loopback, port))
    End Sub

    ''' <summary>Answers each request, one at a time, with the page for the ID it asks for.</summary>
    Public Sub Serve(ByVal listener As TcpListener)
        listener.Start()
        Do
            Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                Dim reader As New StreamReader(stream)
                ' A proxied request line holds the whole address: GET http://host/search.aspx?find_spec=ID HTTP/1.1
                Dim target As String = reader.ReadLine().Split(" "c)(1)
                While reader.ReadLine() <> ""
                End While
                Dim query As String = If(target.Contains("?"), target.Substring(target.IndexOf("?"c) + 1), "")
                Dim body As Byte() = Text.Encoding.UTF8.GetBytes(Page(Web.HttpUtility.ParseQueryString(query)("find_spec")))
                Dim head As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/html; charset=utf-8" & vbCrLf & "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                stream.Write(head, 0, head.Length)
                stream.Write(body, 0, body.Length)
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' The results page for a product ID (dashes are ignored): its description in the result's
    ''' link, and its price in the red price span, or on sale in the item span before the
    ''' struck-through old price.
    ''' </summary>
    Public Function Page(ByVal productID As String) As String
        Dim wanted As String = If(productID, "").Replace("-", "")
        For Each line As String In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "catalog.txt"))
            Dim fields() As String = line.Split("|"c)
            If line.StartsWith("#") OrElse fields(0) <> wanted Then Continue For
            Dim description As String = Web.HttpUtility.HtmlEncode(fields(1))
            Dim price As String = If(fields(3) = "",
                "<span class=""itm_desc_red"">" & fields(2) & "</span>",
                "<span class=""itm_desc""> " & fields(2) & " <strike>" & fields(3) & "</strike></span>")
            Return "<html><body><h1>Search results</h1><table><tr><td><a href=""product.aspx?id=" & fields(0) & """ style=""color:#666666;"">" & description & "</a></td><td>" & price & "</td></tr></table></body></html>"
        Next
        Return "<html><body><h1>Search results</h1><p>Your search for " & Web.HttpUtility.HtmlEncode(productID) & " did not match any of the products.</p></body></html>"
    End Function
End Module
