Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SetupDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Physical1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysical1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Physical2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysical2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Physical3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysical3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicalCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicalCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Postal1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostal1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Postal2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostal2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Postal3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostal3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostOfficeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostOffice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VATNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVATNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VATRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVATRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OurBankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOurBank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeadNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeadNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FootNoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFootNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoPlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogoPlace
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo1PlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo1Place
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Logo2PlaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo2Place
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Font1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFont1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Font2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFont2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Font3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFont3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DBVersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBVersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientRefNoOfLettersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientRefNoOfLetters
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClientRefNoOfNumbersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientRefNoOfNumbers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatchRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatchRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CubeRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCubeRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjResetEveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjResetEvery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BatResetEveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBatResetEvery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CubeResetEveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCubeResetEvery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SampleResetEveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSampleResetEvery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ServerAddColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServerAdd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemarksCubesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarksCubes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HtHeaderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHtHeader
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HtFooterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHtFooter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetCubeRptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetCubeRpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Key1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKey1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Key2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKey2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArchivedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArchived
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JobResetEveryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJobResetEvery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeRefsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeRefs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AsphaltRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsphaltRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AsphaltResetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsphaltReset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemarksSoilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarksSoil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RemarksAsphaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemarksAsphalt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NewDBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNewDB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Licence1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicence1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Licence2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicence2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Licence3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicence3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Licence4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicence4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Licence5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicence5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SetupRow
            Get
                Return CType(Me.Rows(index),SetupRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSetupRow(ByVal row As SetupRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSetupRow( _
                    ByVal Company As String,  _
                    ByVal Contact As String,  _
                    ByVal Physical1 As String,  _
                    ByVal Physical2 As String,  _
                    ByVal Physical3 As String,  _
                    ByVal PhysicalCity As String,  _
                    ByVal Postal1 As String,  _
                    ByVal Postal2 As String,  _
                    ByVal Postal3 As String,  _
                    ByVal PostOffice As String,  _
                    ByVal Postcode As String,  _
                    ByVal Tel As String,  _
                    ByVal Fax As String,  _
                    ByVal Email As String,  _
                    ByVal VATNo As String,  _
                    ByVal VATRate As Single,  _
                    ByVal PaymentNote As String,  _
                    ByVal OurBank As String,  _
                    ByVal InvoiceNote As String,  _
                    ByVal HeadNote As String,  _
                    ByVal FootNote As String,  _
                    ByVal Logo() As Byte,  _
                    ByVal LogoPlace As Integer,  _
                    ByVal Logo1() As Byte,  _
                    ByVal Logo1Place As Integer,  _
                    ByVal Logo2() As Byte,  _
                    ByVal Logo2Place As Integer,  _
                    ByVal Font1 As String,  _
                    ByVal Font2 As String,  _
                    ByVal Font3 As String,  _
                    ByVal DBVersion As Integer,  _
                    ByVal ClientRefNoOfLetters As Integer,  _
                    ByVal ClientRefNoOfNumbers As Integer,  _
                    ByVal ProjectRef As String,  _
                    ByVal BatchRef As String,  _
                    ByVal CubeRef As String,  _
                    ByVal SampleRef As String,  _
                    ByVal ProjResetEvery As Integer,  _
                    ByVal BatResetEvery As Integer,  _
                    ByVal CubeResetEvery As Integer,  _
                    ByVal SampleResetEvery As Integer,  _
                    ByVal ServerAdd As String,  _
                    ByVal RemarksCubes As String,  _
                    ByVal HtHeader As Integer,  _
                    ByVal HtFooter As Integer,  _
                    ByVal SetCubeRpt As Byte,  _
                    ByVal Path As String,  _
                    ByVal Key1 As String,  _
                    ByVal Key2 As String,  _
                    ByVal Archived As Date,  _
                    ByVal JobRef As String,  _
                    ByVal JobResetEvery As Integer,  _
                    ByVal TypeRefs As String,  _
                    ByVal CoID As Integer,  _
                    ByVal AsphaltRef As String,  _
                    ByVal AsphaltReset As Byte,  _
                    ByVal RemarksSoil As String,  _
                    ByVal RemarksAsphalt As String,  _
                    ByVal NewDB As String,  _
                    ByVal Licence1 As String,  _
                    ByVal Licence2 As String,  _
                    ByVal Licence3 As String,  _
                    ByVal Licence4 As String,  _
                    ByVal Licence5 As String) As SetupRow
            Dim rowSetupRow As SetupRow = CType(Me.NewRow,SetupRow)
            Dim columnValuesArray() As Object = New Object() {Company, Contact, Physical1, Physical2, Physical3, PhysicalCity, Postal1, Postal2, Postal3, PostOffice, Postcode, Tel, Fax, Email, VATNo, VATRate, PaymentNote, OurBank, InvoiceNote, HeadNote, FootNote, Logo, LogoPlace, Logo1, Logo1Place, Logo2, Logo2Place, Font1, Font2, Font3, DBVersion, ClientRefNoOfLetters, ClientRefNoOfNumbers, ProjectRef, BatchRef, CubeRef, SampleRef, ProjResetEvery, BatResetEvery, CubeResetEvery, SampleResetEvery, ServerAdd, RemarksCubes, HtHeader, HtFooter, SetCubeRpt, Path, Key1, Key2, Archived, JobRef, JobResetEvery, TypeRefs, CoID, AsphaltRef, AsphaltReset, RemarksSoil, RemarksAsphalt, NewDB, Licence1, Licence2, Licence3, Licence4, Licence5}
            rowSetupRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSetupRow)
            Return rowSetupRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByCompany(ByVal Company As String) As SetupRow
            Return CType(Me.Rows.Find(New Object() {Company}),SetupRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SetupDataTable = CType(MyBase.Clone,SetupDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SetupDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCompany = MyBase.Columns("Company")
            Me.columnContact = MyBase.Columns("Contact")
            Me.columnPhysical1 = MyBase.Columns("Physical1")
            Me.columnPhysical2 = MyBase.Columns("Physical2")
            Me.columnPhysical3 = MyBase.Columns("Physical3")
            Me.columnPhysicalCity = MyBase.Columns("PhysicalCity")
            Me.columnPostal1 = MyBase.Columns("Postal1")
            Me.columnPostal2 = MyBase.Columns("Postal2")
            Me.columnPostal3 = MyBase.Columns("Postal3")
            Me.columnPostOffice = MyBase.Columns("PostOffice")
            Me.columnPostcode = MyBase.Columns("Postcode")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnVATNo = MyBase.Columns("VATNo")
            Me.columnVATRate = MyBase.Columns("VATRate")
            Me.columnPaymentNote = MyBase.Columns("PaymentNote")
            Me.columnOurBank = MyBase.Columns("OurBank")
            Me.columnInvoiceNote = MyBase.Columns("InvoiceNote")
            Me.columnHeadNote = MyBase.Columns("HeadNote")
            Me.columnFootNote = MyBase.Columns("FootNote")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnLogoPlace = MyBase.Columns("LogoPlace")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnLogo1Place = MyBase.Columns("Logo1Place")
            Me.columnLogo2 = MyBase.Columns("Logo2")
            Me.columnLogo2Place = MyBase.Columns("Logo2Place")
            Me.columnFont1 = MyBase.Columns("Font1")
            Me.columnFont2 = MyBase.Columns("Font2")
            Me.columnFont3 = MyBase.Columns("Font3")
            Me.columnDBVersion = MyBase.Columns("DBVersion")
            Me.columnClientRefNoOfLetters = MyBase.Columns("ClientRefNoOfLetters")
            Me.columnClientRefNoOfNumbers = MyBase.Columns("ClientRefNoOfNumbers")
            Me.columnProjectRef = MyBase.Columns("ProjectRef")
            Me.columnBatchRef = MyBase.Columns("BatchRef")
            Me.columnCubeRef = MyBase.Columns("CubeRef")
            Me.columnSampleRef = MyBase.Columns("SampleRef")
            Me.columnProjResetEvery = MyBase.Columns("ProjResetEvery")
            Me.columnBatResetEvery = MyBase.Columns("BatResetEvery")
            Me.columnCubeResetEvery = MyBase.Columns("CubeResetEvery")
            Me.columnSampleResetEvery = MyBase.Columns("SampleResetEvery")
            Me.columnServerAdd = MyBase.Columns("ServerAdd")
            Me.columnRemarksCubes = MyBase.Columns("RemarksCubes")
            Me.columnHtHeader = MyBase.Columns("HtHeader")
            Me.columnHtFooter = MyBase.Columns("HtFooter")
            Me.columnSetCubeRpt = MyBase.Columns("SetCubeRpt")
            Me.columnPath = MyBase.Columns("Path")
            Me.columnKey1 = MyBase.Columns("Key1")
            Me.columnKey2 = MyBase.Columns("Key2")
            Me.columnArchived = MyBase.Columns("Archived")
            Me.columnJobRef = MyBase.Columns("JobRef")
            Me.columnJobResetEvery = MyBase.Columns("JobResetEvery")
            Me.columnTypeRefs = MyBase.Columns("TypeRefs")
            Me.columnCoID = MyBase.Columns("CoID")
            Me.columnAsphaltRef = MyBase.Columns("AsphaltRef")
            Me.columnAsphaltReset = MyBase.Columns("AsphaltReset")
            Me.columnRemarksSoil = MyBase.Columns("RemarksSoil")
            Me.columnRemarksAsphalt = MyBase.Columns("RemarksAsphalt")
            Me.columnNewDB = MyBase.Columns("NewDB")
            Me.columnLicence1 = MyBase.Columns("Licence1")
            Me.columnLicence2 = MyBase.Columns("Licence2")
            Me.columnLicence3 = MyBase.Columns("Licence3")
            Me.columnLicence4 = MyBase.Columns("Licence4")
            Me.columnLicence5 = MyBase.Columns("Licence5")
        End Sub
        
    End Class
    
End Class
