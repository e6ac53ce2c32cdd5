Namespace Passwordstate

    ''' <summary>
    ''' Returns every password generator sorted by name, or only the one whose ID is the first
    ''' element.
    ''' </summary>
    Public Class PasswordGenerator

        ''' <summary>Every generator, or the one whose ID is the first element.</summary>
        Public Shared Function QueryPasswordGenerators(ByVal values As String()) As DataTable
            ' Nothing also compares equal to an empty string here, so it lists all.
            If values(0) = "" Then
                Return Query("SELECT PasswordGeneratorID, GeneratorName, GeneratorDescription FROM [PasswordGenerators] ORDER BY GeneratorName")
            End If
            Return Query("SELECT PasswordGeneratorID, GeneratorName, GeneratorDescription FROM [PasswordGenerators] WHERE PasswordGeneratorID = ?", values(0))
        End Function

    End Class

End Namespace
