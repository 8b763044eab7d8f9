' Extracts one decimal digit of an integer, counting positions from the right.
#Region "Imports"


#End Region

Module tomoselib

    Public Function getvalue_col(ByVal val As Integer, ByVal n As Integer) As Integer
        If (n < 1) Then n = 1

        Dim ret As Integer

        ' With 4721 and n=2, Int(472.1) is 472, and Mod 10 gives 2.
        ret = Int(val / (10 ^ (n - 1))) Mod 10

        Return ret

    End Function

End Module
