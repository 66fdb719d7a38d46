Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AsphaltTestsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSampleIX = MyBase.Columns("SampleIX")
            Me.columnPrIX = MyBase.Columns("PrIX")
            Me.columnTestDate = MyBase.Columns("TestDate")
            Me.columnTesterBRD = MyBase.Columns("TesterBRD")
            Me.columnMassDry1 = MyBase.Columns("MassDry1")
            Me.columnMassDry2 = MyBase.Columns("MassDry2")
            Me.columnMassDry3 = MyBase.Columns("MassDry3")
            Me.columnMassDry4 = MyBase.Columns("MassDry4")
            Me.columnMassDry5 = MyBase.Columns("MassDry5")
            Me.columnMassDry6 = MyBase.Columns("MassDry6")
            Me.columnMassWet1 = MyBase.Columns("MassWet1")
            Me.columnMassWet2 = MyBase.Columns("MassWet2")
            Me.columnMassWet3 = MyBase.Columns("MassWet3")
            Me.columnMassWet4 = MyBase.Columns("MassWet4")
            Me.columnMassWet5 = MyBase.Columns("MassWet5")
            Me.columnMassWet6 = MyBase.Columns("MassWet6")
            Me.columnMassSubm1 = MyBase.Columns("MassSubm1")
            Me.columnMassSubm2 = MyBase.Columns("MassSubm2")
            Me.columnMassSubm3 = MyBase.Columns("MassSubm3")
            Me.columnMassSubm4 = MyBase.Columns("MassSubm4")
            Me.columnMassSubm5 = MyBase.Columns("MassSubm5")
            Me.columnMassSubm6 = MyBase.Columns("MassSubm6")
            Me.columnBRD = MyBase.Columns("BRD")
            Me.columnTesterMarsh = MyBase.Columns("TesterMarsh")
            Me.columnGroup1 = MyBase.Columns("Group1")
            Me.columnGroup2 = MyBase.Columns("Group2")
            Me.columnGroup3 = MyBase.Columns("Group3")
            Me.columnGroup4 = MyBase.Columns("Group4")
            Me.columnGroup5 = MyBase.Columns("Group5")
            Me.columnGroup6 = MyBase.Columns("Group6")
            Me.columnHeight1 = MyBase.Columns("Height1")
            Me.columnHeight2 = MyBase.Columns("Height2")
            Me.columnHeight3 = MyBase.Columns("Height3")
            Me.columnHeight4 = MyBase.Columns("Height4")
            Me.columnHeight5 = MyBase.Columns("Height5")
            Me.columnHeight6 = MyBase.Columns("Height6")
            Me.columnCorr1 = MyBase.Columns("Corr1")
            Me.columnCorr2 = MyBase.Columns("Corr2")
            Me.columnCorr3 = MyBase.Columns("Corr3")
            Me.columnCorr4 = MyBase.Columns("Corr4")
            Me.columnCorr5 = MyBase.Columns("Corr5")
            Me.columnCorr6 = MyBase.Columns("Corr6")
            Me.columnSDial1 = MyBase.Columns("SDial1")
            Me.columnSDial2 = MyBase.Columns("SDial2")
            Me.columnSDial3 = MyBase.Columns("SDial3")
            Me.columnSDial4 = MyBase.Columns("SDial4")
            Me.columnSDial5 = MyBase.Columns("SDial5")
            Me.columnSDial6 = MyBase.Columns("SDial6")
            Me.columnLoadKN1 = MyBase.Columns("LoadKN1")
            Me.columnLoadKN2 = MyBase.Columns("LoadKN2")
            Me.columnLoadKN3 = MyBase.Columns("LoadKN3")
            Me.columnLoadKN4 = MyBase.Columns("LoadKN4")
            Me.columnLoadKN5 = MyBase.Columns("LoadKN5")
            Me.columnLoadKN6 = MyBase.Columns("LoadKN6")
            Me.columnFlow1 = MyBase.Columns("Flow1")
            Me.columnFlow2 = MyBase.Columns("Flow2")
            Me.columnFlow3 = MyBase.Columns("Flow3")
            Me.columnFlow4 = MyBase.Columns("Flow4")
            Me.columnFlow5 = MyBase.Columns("Flow5")
            Me.columnFlow6 = MyBase.Columns("Flow6")
            Me.columnStabFlow1 = MyBase.Columns("StabFlow1")
            Me.columnStabFlow2 = MyBase.Columns("StabFlow2")
            Me.columnStabS1 = MyBase.Columns("StabS1")
            Me.columnStabS2 = MyBase.Columns("StabS2")
            Me.columnImmIdxC5 = MyBase.Columns("ImmIdxC5")
            Me.columnTesterRice = MyBase.Columns("TesterRice")
            Me.columnMassA = MyBase.Columns("MassA")
            Me.columnMassB = MyBase.Columns("MassB")
            Me.columnMassC = MyBase.Columns("MassC")
            Me.columnMassD = MyBase.Columns("MassD")
            Me.columnMassX = MyBase.Columns("MassX")
            Me.columnVolY = MyBase.Columns("VolY")
            Me.columnMTRD = MyBase.Columns("MTRD")
            Me.columnVoids = MyBase.Columns("Voids")
            Me.columnTesterITS = MyBase.Columns("TesterITS")
            Me.columnLoadP = MyBase.Columns("LoadP")
            Me.columnLength = MyBase.Columns("Length")
            Me.columnDiam = MyBase.Columns("Diam")
            Me.columnITS = MyBase.Columns("ITS")
            Me.columnSerialScale = MyBase.Columns("SerialScale")
            Me.columnSerialHammer = MyBase.Columns("SerialHammer")
            Me.columnSerialVernier = MyBase.Columns("SerialVernier")
            Me.columnSerialMould1 = MyBase.Columns("SerialMould1")
            Me.columnSerialMould2 = MyBase.Columns("SerialMould2")
            Me.columnSerialMould3 = MyBase.Columns("SerialMould3")
            Me.columnSerialMould4 = MyBase.Columns("SerialMould4")
            Me.columnSerialMould5 = MyBase.Columns("SerialMould5")
            Me.columnSerialMould6 = MyBase.Columns("SerialMould6")
            Me.columnSerialPress = MyBase.Columns("SerialPress")
            Me.columnSerialMarshall = MyBase.Columns("SerialMarshall")
            Me.columnSerialITS = MyBase.Columns("SerialITS")
            Me.columnSerialBath60 = MyBase.Columns("SerialBath60")
            Me.columnSerialBath25 = MyBase.Columns("SerialBath25")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSampleIX = New Global.System.Data.DataColumn("SampleIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSampleIX)
            Me.columnPrIX = New Global.System.Data.DataColumn("PrIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrIX)
            Me.columnTestDate = New Global.System.Data.DataColumn("TestDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestDate)
            Me.columnTesterBRD = New Global.System.Data.DataColumn("TesterBRD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTesterBRD)
            Me.columnMassDry1 = New Global.System.Data.DataColumn("MassDry1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassDry1)
            Me.columnMassDry2 = New Global.System.Data.DataColumn("MassDry2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassDry2)
            Me.columnMassDry3 = New Global.System.Data.DataColumn("MassDry3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassDry3)
            Me.columnMassDry4 = New Global.System.Data.DataColumn("MassDry4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassDry4)
            Me.columnMassDry5 = New Global.System.Data.DataColumn("MassDry5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassDry5)
            Me.columnMassDry6 = New Global.System.Data.DataColumn("MassDry6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassDry6)
            Me.columnMassWet1 = New Global.System.Data.DataColumn("MassWet1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassWet1)
            Me.columnMassWet2 = New Global.System.Data.DataColumn("MassWet2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassWet2)
            Me.columnMassWet3 = New Global.System.Data.DataColumn("MassWet3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassWet3)
            Me.columnMassWet4 = New Global.System.Data.DataColumn("MassWet4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassWet4)
            Me.columnMassWet5 = New Global.System.Data.DataColumn("MassWet5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassWet5)
            Me.columnMassWet6 = New Global.System.Data.DataColumn("MassWet6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassWet6)
            Me.columnMassSubm1 = New Global.System.Data.DataColumn("MassSubm1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassSubm1)
            Me.columnMassSubm2 = New Global.System.Data.DataColumn("MassSubm2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassSubm2)
            Me.columnMassSubm3 = New Global.System.Data.DataColumn("MassSubm3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassSubm3)
            Me.columnMassSubm4 = New Global.System.Data.DataColumn("MassSubm4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassSubm4)
            Me.columnMassSubm5 = New Global.System.Data.DataColumn("MassSubm5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassSubm5)
            Me.columnMassSubm6 = New Global.System.Data.DataColumn("MassSubm6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassSubm6)
            Me.columnBRD = New Global.System.Data.DataColumn("BRD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRD)
            Me.columnTesterMarsh = New Global.System.Data.DataColumn("TesterMarsh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTesterMarsh)
            Me.columnGroup1 = New Global.System.Data.DataColumn("Group1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup1)
            Me.columnGroup2 = New Global.System.Data.DataColumn("Group2", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup2)
            Me.columnGroup3 = New Global.System.Data.DataColumn("Group3", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup3)
            Me.columnGroup4 = New Global.System.Data.DataColumn("Group4", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup4)
            Me.columnGroup5 = New Global.System.Data.DataColumn("Group5", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup5)
            Me.columnGroup6 = New Global.System.Data.DataColumn("Group6", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroup6)
            Me.columnHeight1 = New Global.System.Data.DataColumn("Height1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight1)
            Me.columnHeight2 = New Global.System.Data.DataColumn("Height2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight2)
            Me.columnHeight3 = New Global.System.Data.DataColumn("Height3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight3)
            Me.columnHeight4 = New Global.System.Data.DataColumn("Height4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight4)
            Me.columnHeight5 = New Global.System.Data.DataColumn("Height5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight5)
            Me.columnHeight6 = New Global.System.Data.DataColumn("Height6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight6)
            Me.columnCorr1 = New Global.System.Data.DataColumn("Corr1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorr1)
            Me.columnCorr2 = New Global.System.Data.DataColumn("Corr2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorr2)
            Me.columnCorr3 = New Global.System.Data.DataColumn("Corr3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorr3)
            Me.columnCorr4 = New Global.System.Data.DataColumn("Corr4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorr4)
            Me.columnCorr5 = New Global.System.Data.DataColumn("Corr5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorr5)
            Me.columnCorr6 = New Global.System.Data.DataColumn("Corr6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorr6)
            Me.columnSDial1 = New Global.System.Data.DataColumn("SDial1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDial1)
            Me.columnSDial2 = New Global.System.Data.DataColumn("SDial2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDial2)
            Me.columnSDial3 = New Global.System.Data.DataColumn("SDial3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDial3)
            Me.columnSDial4 = New Global.System.Data.DataColumn("SDial4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDial4)
            Me.columnSDial5 = New Global.System.Data.DataColumn("SDial5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDial5)
            Me.columnSDial6 = New Global.System.Data.DataColumn("SDial6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSDial6)
            Me.columnLoadKN1 = New Global.System.Data.DataColumn("LoadKN1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadKN1)
            Me.columnLoadKN2 = New Global.System.Data.DataColumn("LoadKN2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadKN2)
            Me.columnLoadKN3 = New Global.System.Data.DataColumn("LoadKN3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadKN3)
            Me.columnLoadKN4 = New Global.System.Data.DataColumn("LoadKN4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadKN4)
            Me.columnLoadKN5 = New Global.System.Data.DataColumn("LoadKN5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadKN5)
            Me.columnLoadKN6 = New Global.System.Data.DataColumn("LoadKN6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadKN6)
            Me.columnFlow1 = New Global.System.Data.DataColumn("Flow1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlow1)
            Me.columnFlow2 = New Global.System.Data.DataColumn("Flow2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlow2)
            Me.columnFlow3 = New Global.System.Data.DataColumn("Flow3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlow3)
            Me.columnFlow4 = New Global.System.Data.DataColumn("Flow4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlow4)
            Me.columnFlow5 = New Global.System.Data.DataColumn("Flow5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlow5)
            Me.columnFlow6 = New Global.System.Data.DataColumn("Flow6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlow6)
            Me.columnStabFlow1 = New Global.System.Data.DataColumn("StabFlow1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStabFlow1)
            Me.columnStabFlow2 = New Global.System.Data.DataColumn("StabFlow2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStabFlow2)
            Me.columnStabS1 = New Global.System.Data.DataColumn("StabS1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStabS1)
            Me.columnStabS2 = New Global.System.Data.DataColumn("StabS2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStabS2)
            Me.columnImmIdxC5 = New Global.System.Data.DataColumn("ImmIdxC5", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImmIdxC5)
            Me.columnTesterRice = New Global.System.Data.DataColumn("TesterRice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTesterRice)
            Me.columnMassA = New Global.System.Data.DataColumn("MassA", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassA)
            Me.columnMassB = New Global.System.Data.DataColumn("MassB", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassB)
            Me.columnMassC = New Global.System.Data.DataColumn("MassC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassC)
            Me.columnMassD = New Global.System.Data.DataColumn("MassD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassD)
            Me.columnMassX = New Global.System.Data.DataColumn("MassX", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassX)
            Me.columnVolY = New Global.System.Data.DataColumn("VolY", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolY)
            Me.columnMTRD = New Global.System.Data.DataColumn("MTRD", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMTRD)
            Me.columnVoids = New Global.System.Data.DataColumn("Voids", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoids)
            Me.columnTesterITS = New Global.System.Data.DataColumn("TesterITS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTesterITS)
            Me.columnLoadP = New Global.System.Data.DataColumn("LoadP", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoadP)
            Me.columnLength = New Global.System.Data.DataColumn("Length", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLength)
            Me.columnDiam = New Global.System.Data.DataColumn("Diam", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiam)
            Me.columnITS = New Global.System.Data.DataColumn("ITS", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnITS)
            Me.columnSerialScale = New Global.System.Data.DataColumn("SerialScale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialScale)
            Me.columnSerialHammer = New Global.System.Data.DataColumn("SerialHammer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialHammer)
            Me.columnSerialVernier = New Global.System.Data.DataColumn("SerialVernier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialVernier)
            Me.columnSerialMould1 = New Global.System.Data.DataColumn("SerialMould1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialMould1)
            Me.columnSerialMould2 = New Global.System.Data.DataColumn("SerialMould2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialMould2)
            Me.columnSerialMould3 = New Global.System.Data.DataColumn("SerialMould3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialMould3)
            Me.columnSerialMould4 = New Global.System.Data.DataColumn("SerialMould4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialMould4)
            Me.columnSerialMould5 = New Global.System.Data.DataColumn("SerialMould5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialMould5)
            Me.columnSerialMould6 = New Global.System.Data.DataColumn("SerialMould6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialMould6)
            Me.columnSerialPress = New Global.System.Data.DataColumn("SerialPress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialPress)
            Me.columnSerialMarshall = New Global.System.Data.DataColumn("SerialMarshall", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialMarshall)
            Me.columnSerialITS = New Global.System.Data.DataColumn("SerialITS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialITS)
            Me.columnSerialBath60 = New Global.System.Data.DataColumn("SerialBath60", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialBath60)
            Me.columnSerialBath25 = New Global.System.Data.DataColumn("SerialBath25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialBath25)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSampleIX}, true))
            Me.columnSampleIX.AllowDBNull = false
            Me.columnSampleIX.Unique = true
            Me.columnSampleIX.MaxLength = 12
            Me.columnPrIX.MaxLength = 10
            Me.columnTesterBRD.MaxLength = 20
            Me.columnTesterMarsh.MaxLength = 20
            Me.columnTesterRice.MaxLength = 20
            Me.columnTesterITS.MaxLength = 20
            Me.columnSerialScale.MaxLength = 20
            Me.columnSerialHammer.MaxLength = 20
            Me.columnSerialVernier.MaxLength = 20
            Me.columnSerialMould1.MaxLength = 20
            Me.columnSerialMould2.MaxLength = 20
            Me.columnSerialMould3.MaxLength = 20
            Me.columnSerialMould4.MaxLength = 20
            Me.columnSerialMould5.MaxLength = 20
            Me.columnSerialMould6.MaxLength = 20
            Me.columnSerialPress.MaxLength = 20
            Me.columnSerialMarshall.MaxLength = 20
            Me.columnSerialITS.MaxLength = 20
            Me.columnSerialBath60.MaxLength = 20
            Me.columnSerialBath25.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAsphaltTestsRow() As AsphaltTestsRow
            Return CType(Me.NewRow,AsphaltTestsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AsphaltTestsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AsphaltTestsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AsphaltTestsRowChanged(Me, New AsphaltTestsRowChangeEvent(CType(e.Row,AsphaltTestsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AsphaltTestsRowChanging(Me, New AsphaltTestsRowChangeEvent(CType(e.Row,AsphaltTestsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AsphaltTestsRowDeleted(Me, New AsphaltTestsRowChangeEvent(CType(e.Row,AsphaltTestsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AsphaltTestsRowDeleting(Me, New AsphaltTestsRowChangeEvent(CType(e.Row,AsphaltTestsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAsphaltTestsRow(ByVal row As AsphaltTestsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As LabbieDataSet2 = New LabbieDataSet2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AsphaltTestsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AsphaltSieveDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSampleIX As Global.System.Data.DataColumn
        
        Private columnPrIX As Global.System.Data.DataColumn
        
        Private columnTester As Global.System.Data.DataColumn
        
        Private columnTestDate As Global.System.Data.DataColumn
        
        Private columnSieveSerialNo As Global.System.Data.DataColumn
        
        Private columnTotMass As Global.System.Data.DataColumn
        
        Private columnRet26500 As Global.System.Data.DataColumn
        
        Private columnRet19000 As Global.System.Data.DataColumn
        
        Private columnRet13200 As Global.System.Data.DataColumn
        
        Private columnRet09500 As Global.System.Data.DataColumn
        
        Private columnRet06700 As Global.System.Data.DataColumn
        
        Private columnRet04750 As Global.System.Data.DataColumn
        
        Private columnRet02360 As Global.System.Data.DataColumn
        
        Private columnRet01180 As Global.System.Data.DataColumn
        
        Private columnRet00600 As Global.System.Data.DataColumn
        
        Private columnRet00300 As Global.System.Data.DataColumn
        
        Private columnRet00150 As Global.System.Data.DataColumn
        
        Private columnRet00075 As Global.System.Data.DataColumn
        
        Private columnRetPan As Global.System.Data.DataColumn
        
        Private columnPass26500 As Global.System.Data.DataColumn
        
        Private columnPass19000 As Global.System.Data.DataColumn
        
        Private columnPass13200 As Global.System.Data.DataColumn
        
        Private columnPass09500 As Global.System.Data.DataColumn
        
        Private columnPass06700 As Global.System.Data.DataColumn
        
        Private columnPass04750 As Global.System.Data.DataColumn
        
        Private columnPass02360 As Global.System.Data.DataColumn
        
        Private columnPass01180 As Global.System.Data.DataColumn
        
        Private columnPass00600 As Global.System.Data.DataColumn
        
        Private columnPass00300 As Global.System.Data.DataColumn
        
        Private columnPass00150 As Global.System.Data.DataColumn
        
        Private columnPass00075 As Global.System.Data.DataColumn
        
        Private columnMethod As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AsphaltSieve"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event AsphaltSieveRowChanging As AsphaltSieveRowChangeEventHandler
        
        Public Event AsphaltSieveRowChanged As AsphaltSieveRowChangeEventHandler
        
        Public Event AsphaltSieveRowDeleting As AsphaltSieveRowChangeEventHandler
        
        Public Event AsphaltSieveRowDeleted As AsphaltSieveRowChangeEventHandler
        
    End Class
    
    
End Class
