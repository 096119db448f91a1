Namespace GetAllFiles

    Public NotInheritable Class CustomDirectory

        ''' <summary>
        ''' The files of path whose names match pattern (* any run of characters, ? one character),
        ''' in any case, as Windows matches them; searchType is an IO.SearchOption, so 0 reads this
        ''' folder only.
        ''' </summary>
        Public Shared Function GetFiles(ByVal path As String, ByVal pattern As String, ByVal searchType As Integer) As String()
            Dim nameRule As String = "^" & System.Text.RegularExpressions.Regex.Escape(pattern).Replace("\*", ".*").Replace("\?", ".") & "$"
            Return System.IO.Directory.GetFiles(path, "*", CType(searchType, System.IO.SearchOption)).
                Where(Function(file) System.Text.RegularExpressions.Regex.IsMatch(System.IO.Path.GetFileName(file), nameRule, System.Text.RegularExpressions.RegexOptions.IgnoreCase)).ToArray()
        End Function
    End Class
End Namespace
