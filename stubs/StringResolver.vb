' Stand-in for the string resolver that the program hides its own strings behind. It decodes
' nothing: each key comes back as its decimal text, a distinct and stable name that reveals nothing.
Namespace Global
    Public NotInheritable Class StringResolver
        Public Shared Function DecodeString(ByVal key As Integer) As String
            Return key.ToString(Global.System.Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace
