' Looks up password generators by ID in one database query, ordered by ID.
Namespace Passwordstate

    Public Class PasswordGenerator

        ''' <summary>The password generators with the given IDs; {""} gives all of them.</summary>
        Public Shared Function QueryPasswordGenerators(passwordGeneratorIDs As String()) As DataTable
            ' Arrays start at 1, so an empty first element returns all rows regardless of the
            ' other elements.
            Return Database.Query("SELECT ""PasswordGeneratorID"", ""GeneratorName"", ""GeneratorDescription"" FROM ""PasswordGenerators"" " &
                                  "WHERE @p0[1] = '' OR ""PasswordGeneratorID""::text = ANY(@p0) ORDER BY ""PasswordGeneratorID""", CObj(passwordGeneratorIDs))
        End Function

    End Class

End Namespace
