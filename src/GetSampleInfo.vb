''' <summary>
''' Reading a sample's results from the test tables.
''' </summary>
Module GetSampleInfo

    ''' <summary>
    ''' Reads the fields of the first row into the variables given, in order; a Null field gives 0.
    ''' Returns False, leaving them as they were, when there is no row.
    ''' </summary>
    Public Function LookupValues(ByVal SQL As String, ByRef V1 As Double, Optional ByRef V2 As Double = 0, _
            Optional ByRef V3 As Double = 0, Optional ByRef V4 As Double = 0, Optional ByRef V5 As Double = 0, _
            Optional ByRef V6 As Double = 0, Optional ByRef V7 As Double = 0, Optional ByRef V8 As Double = 0, _
            Optional ByRef V9 As Double = 0, Optional ByRef V10 As Double = 0, Optional ByRef V11 As Double = 0) As Boolean
        Dim Rs As ADODB.Recordset = OpenRs(SQL)
        Dim V(10) As Double
        If Rs.EOF Then
            Rs.Close()
            Return False
        End If
        For n As Integer = 0 To 10
            Try
                Dim F As Object = Rs.Fields(n).Value
                V(n) = NoNull(F)
            Catch ex As Exception
                Exit For    ' no more fields
            End Try
        Next
        Rs.Close()
        V1 = V(0) : V2 = V(1) : V3 = V(2) : V4 = V(3) : V5 = V(4) : V6 = V(5)
        V7 = V(6) : V8 = V(7) : V9 = V(8) : V10 = V(9) : V11 = V(10)
        Return True
    End Function

End Module
