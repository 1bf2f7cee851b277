Imports System.Text.RegularExpressions

''' <summary>
''' Posts back each named link to a locally served WebForms page and matches the redirect target or
''' returned HTML against a Like pattern, tallying results in shared counters that become the exit
''' code.
''' </summary>
Module Tests
    Const Site = "http://127.0.0.1:8080/"
    Dim passed, failed As Integer

    Sub Main()
        Check("lbtnObsalia", "/mobile/obsalia/login.aspx")
        Check("lbtnCydeTec", "/mobile/cydetec/login.aspx")
        Check("lbtnDalvevio", "*class=""unilogoSoon""*")
        Console.WriteLine($"{passed} passed, {failed} failed")
        Environment.Exit(failed)
    End Sub

    Sub Check(link As String, expected As String)
        Try
            ' Any exception counts as a failure; the page pattern's asterisks match surrounding
            ' HTML.
            If Click(link) Like expected Then passed += 1 : Return
        Catch
        End Try
        failed += 1
        Console.WriteLine("FAILED: " & link)
    End Sub

    ' Clicks the link as a browser does: gives the redirect's Location, or else the page.
    Function Click(link As String) As String
        Dim form = "__EVENTTARGET=" & link
        ' Hidden fields with nonempty values, such as view state, come from a fresh GET so the
        ' server accepts the postback.
        For Each m As Match In Regex.Matches(New Net.WebClient().DownloadString(Site), "id=""(__\w+)"" value=""([^""]+)")
            form &= $"&{m.Groups(1)}={Uri.EscapeDataString(m.Groups(2).Value)}"
        Next
        Dim request As Net.HttpWebRequest = Net.WebRequest.Create(Site)
        request.Method = "POST"
        ' Keeps the redirect so its Location can be compared.
        request.AllowAutoRedirect = False
        request.ContentType = "application/x-www-form-urlencoded"
        Using writer As New IO.StreamWriter(request.GetRequestStream())
            writer.Write(form)
        End Using
        Using response = request.GetResponse()
            Return If(response.Headers("Location"), New IO.StreamReader(response.GetResponseStream()).ReadToEnd())
        End Using
    End Function
End Module
