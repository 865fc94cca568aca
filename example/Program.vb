' Adds a site to the list in a file and prints the list: Program FILE HOST USER
Module Program
    Sub Main(args As String())
        Dim list As New sites()
        If IO.File.Exists(args(0)) Then list.ReadXml(args(0))
        list.site.AddsiteRow(args(1), args(2), "", "", "", "", False, False, 21)
        list.WriteXml(args(0))
        For Each row As sites.siteRow In list.site
            Console.WriteLine("{0} {1} {2}", row.SiteID, row.HostName, row.UserName)
        Next
    End Sub
End Module
