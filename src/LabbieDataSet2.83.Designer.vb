Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AsphaltTestsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassDry6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassDry6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassDry6Null()
            Me(Me.tableAsphaltTests.MassDry6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWet1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassWet1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWet1Null()
            Me(Me.tableAsphaltTests.MassWet1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWet2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassWet2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWet2Null()
            Me(Me.tableAsphaltTests.MassWet2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWet3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassWet3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWet3Null()
            Me(Me.tableAsphaltTests.MassWet3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWet4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassWet4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWet4Null()
            Me(Me.tableAsphaltTests.MassWet4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWet5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassWet5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWet5Null()
            Me(Me.tableAsphaltTests.MassWet5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassWet6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassWet6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassWet6Null()
            Me(Me.tableAsphaltTests.MassWet6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassSubm1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassSubm1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassSubm1Null()
            Me(Me.tableAsphaltTests.MassSubm1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassSubm2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassSubm2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassSubm2Null()
            Me(Me.tableAsphaltTests.MassSubm2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassSubm3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassSubm3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassSubm3Null()
            Me(Me.tableAsphaltTests.MassSubm3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassSubm4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassSubm4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassSubm4Null()
            Me(Me.tableAsphaltTests.MassSubm4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassSubm5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassSubm5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassSubm5Null()
            Me(Me.tableAsphaltTests.MassSubm5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassSubm6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassSubm6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassSubm6Null()
            Me(Me.tableAsphaltTests.MassSubm6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBRDNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.BRDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBRDNull()
            Me(Me.tableAsphaltTests.BRDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterMarshNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.TesterMarshColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterMarshNull()
            Me(Me.tableAsphaltTests.TesterMarshColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Group1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup1Null()
            Me(Me.tableAsphaltTests.Group1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Group2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup2Null()
            Me(Me.tableAsphaltTests.Group2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Group3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup3Null()
            Me(Me.tableAsphaltTests.Group3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Group4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup4Null()
            Me(Me.tableAsphaltTests.Group4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Group5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup5Null()
            Me(Me.tableAsphaltTests.Group5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroup6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Group6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroup6Null()
            Me(Me.tableAsphaltTests.Group6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeight1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Height1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeight1Null()
            Me(Me.tableAsphaltTests.Height1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeight2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Height2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeight2Null()
            Me(Me.tableAsphaltTests.Height2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeight3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Height3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeight3Null()
            Me(Me.tableAsphaltTests.Height3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeight4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Height4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeight4Null()
            Me(Me.tableAsphaltTests.Height4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeight5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Height5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeight5Null()
            Me(Me.tableAsphaltTests.Height5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeight6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Height6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeight6Null()
            Me(Me.tableAsphaltTests.Height6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorr1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Corr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorr1Null()
            Me(Me.tableAsphaltTests.Corr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorr2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Corr2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorr2Null()
            Me(Me.tableAsphaltTests.Corr2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorr3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Corr3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorr3Null()
            Me(Me.tableAsphaltTests.Corr3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorr4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Corr4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorr4Null()
            Me(Me.tableAsphaltTests.Corr4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorr5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Corr5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorr5Null()
            Me(Me.tableAsphaltTests.Corr5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCorr6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Corr6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCorr6Null()
            Me(Me.tableAsphaltTests.Corr6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSDial1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SDial1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSDial1Null()
            Me(Me.tableAsphaltTests.SDial1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSDial2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SDial2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSDial2Null()
            Me(Me.tableAsphaltTests.SDial2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSDial3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SDial3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSDial3Null()
            Me(Me.tableAsphaltTests.SDial3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSDial4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SDial4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSDial4Null()
            Me(Me.tableAsphaltTests.SDial4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSDial5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SDial5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSDial5Null()
            Me(Me.tableAsphaltTests.SDial5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSDial6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SDial6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSDial6Null()
            Me(Me.tableAsphaltTests.SDial6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadKN1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.LoadKN1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadKN1Null()
            Me(Me.tableAsphaltTests.LoadKN1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadKN2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.LoadKN2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadKN2Null()
            Me(Me.tableAsphaltTests.LoadKN2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadKN3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.LoadKN3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadKN3Null()
            Me(Me.tableAsphaltTests.LoadKN3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadKN4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.LoadKN4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadKN4Null()
            Me(Me.tableAsphaltTests.LoadKN4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadKN5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.LoadKN5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadKN5Null()
            Me(Me.tableAsphaltTests.LoadKN5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadKN6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.LoadKN6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadKN6Null()
            Me(Me.tableAsphaltTests.LoadKN6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlow1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Flow1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlow1Null()
            Me(Me.tableAsphaltTests.Flow1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlow2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Flow2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlow2Null()
            Me(Me.tableAsphaltTests.Flow2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlow3Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Flow3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlow3Null()
            Me(Me.tableAsphaltTests.Flow3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlow4Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Flow4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlow4Null()
            Me(Me.tableAsphaltTests.Flow4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlow5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Flow5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlow5Null()
            Me(Me.tableAsphaltTests.Flow5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlow6Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.Flow6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlow6Null()
            Me(Me.tableAsphaltTests.Flow6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStabFlow1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.StabFlow1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStabFlow1Null()
            Me(Me.tableAsphaltTests.StabFlow1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStabFlow2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.StabFlow2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStabFlow2Null()
            Me(Me.tableAsphaltTests.StabFlow2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStabS1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.StabS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStabS1Null()
            Me(Me.tableAsphaltTests.StabS1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStabS2Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.StabS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStabS2Null()
            Me(Me.tableAsphaltTests.StabS2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImmIdxC5Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.ImmIdxC5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImmIdxC5Null()
            Me(Me.tableAsphaltTests.ImmIdxC5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterRiceNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.TesterRiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterRiceNull()
            Me(Me.tableAsphaltTests.TesterRiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassANull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassANull()
            Me(Me.tableAsphaltTests.MassAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassBNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassBNull()
            Me(Me.tableAsphaltTests.MassBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassCNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassCNull()
            Me(Me.tableAsphaltTests.MassCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassDNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassDNull()
            Me(Me.tableAsphaltTests.MassDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassXNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MassXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassXNull()
            Me(Me.tableAsphaltTests.MassXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVolYNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.VolYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVolYNull()
            Me(Me.tableAsphaltTests.VolYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMTRDNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.MTRDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMTRDNull()
            Me(Me.tableAsphaltTests.MTRDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVoidsNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.VoidsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVoidsNull()
            Me(Me.tableAsphaltTests.VoidsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTesterITSNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.TesterITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTesterITSNull()
            Me(Me.tableAsphaltTests.TesterITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadPNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.LoadPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadPNull()
            Me(Me.tableAsphaltTests.LoadPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLengthNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLengthNull()
            Me(Me.tableAsphaltTests.LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiamNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.DiamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiamNull()
            Me(Me.tableAsphaltTests.DiamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsITSNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.ITSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetITSNull()
            Me(Me.tableAsphaltTests.ITSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialScaleNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialScaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialScaleNull()
            Me(Me.tableAsphaltTests.SerialScaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialHammerNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialHammerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialHammerNull()
            Me(Me.tableAsphaltTests.SerialHammerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialVernierNull() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialVernierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialVernierNull()
            Me(Me.tableAsphaltTests.SerialVernierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialMould1Null() As Boolean
            Return Me.IsNull(Me.tableAsphaltTests.SerialMould1Column)
        End Function
        
    End Class
    
End Class
