' Stand-in for the program's own string decoder, which hides its resource names from a reader.
' It decodes nothing: every call throws NotSupportedException, and no plain names take its place.
Namespace EncodedStrings
    Friend NotInheritable Class StringDecoder
        Friend Shared Function GetString(index As Integer) As String
            Throw New NotSupportedException("The encoded strings are not decoded in this build.")
        End Function
    End Class
End Namespace
