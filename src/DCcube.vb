''' <summary>
''' Reference numbers of cube batches (see DCregister for the formats).
''' </summary>
Module DCcube

    ''' <summary>The next Our Reference of a cube batch, counted on CubeBatches by the date the cubes came in.</summary>
    Public Function RefOurCubeBatch(ByVal NoStart As Integer, ByVal NoLen As Integer, ByVal Fmt As String, ByVal ResetEvery As Integer, _
                                    ByVal Dt As Date, ByVal ClientIX As String, ByVal ProjectNo As String, _
                                    ByVal NumFormat As String, ByVal Mask As String) As String
        Return NextOurRef("CubeBatches", "DateGotCubes", NoStart, NoLen, Fmt, ResetEvery, Dt, ClientIX, ProjectNo, NumFormat, Mask)
    End Function

End Module
