Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CubeBatchesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CubeBatchesRowDeletingEvent) Is Nothing) Then
                RaiseEvent CubeBatchesRowDeleting(Me, New CubeBatchesRowChangeEvent(CType(e.Row,CubeBatchesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCubeBatchesRow(ByVal row As CubeBatchesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As LabbieDataSet2 = New LabbieDataSet2
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CubeBatchesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        Private Sub CubeBatchesDataTable_ColumnChanging(ByVal sender As Object, ByVal e As Global.System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.DateCubesWetColumn.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class UsersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnPassword As Global.System.Data.DataColumn
        
        Private columnLevel As Global.System.Data.DataColumn
        
        Private columnPermission As Global.System.Data.DataColumn
        
        Private columnPC As Global.System.Data.DataColumn
        
        Private _columnOnline_ As Global.System.Data.DataColumn
        
        Private columnLoggedOn As Global.System.Data.DataColumn
        
        Private columnLoggedOff As Global.System.Data.DataColumn
        
        Private columnSignature As Global.System.Data.DataColumn
        
        Private columnSignText As Global.System.Data.DataColumn
        
        Private columnStartUp As Global.System.Data.DataColumn
        
        Private _columnWarn1_ As Global.System.Data.DataColumn
        
        Private _columnWarn2_ As Global.System.Data.DataColumn
        
        Private _columnAllowDel_ As Global.System.Data.DataColumn
        
        Private _columnAllowEntry_ As Global.System.Data.DataColumn
        
        Private _columnAllowFin_ As Global.System.Data.DataColumn
        
        Private columnTellTale As Global.System.Data.DataColumn
        
        Private columnSetCubeRpt As Global.System.Data.DataColumn
        
        Private columnemailCC As Global.System.Data.DataColumn
        
        Private columnemailBCC As Global.System.Data.DataColumn
        
        Private columnSenderADD As Global.System.Data.DataColumn
        
        Private columnDeliReports As Global.System.Data.DataColumn
        
        Private columnemailSig As Global.System.Data.DataColumn
        
        Private columnemailToFax As Global.System.Data.DataColumn
        
        Private columnStartForm As Global.System.Data.DataColumn
        
        Private columnSignHt As Global.System.Data.DataColumn
        
        Private columnSignWid As Global.System.Data.DataColumn
        
        Private columnPrintedRpt As Global.System.Data.DataColumn
        
        Private columnFileCopyRpt As Global.System.Data.DataColumn
        
        Private columnElectronicRpt As Global.System.Data.DataColumn
        
        Private columnFaxPrinter As Global.System.Data.DataColumn
        
        Private _columnAddCvrSheet_ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Users"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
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
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LevelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLevel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PermissionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermission
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Online_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnOnline_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoggedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoggedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LoggedOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoggedOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SignatureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignature
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SignTextColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignText
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartUpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartUp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Warn1_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnWarn1_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Warn2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnWarn2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _AllowDel_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAllowDel_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _AllowEntry_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAllowEntry_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _AllowFin_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAllowFin_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TellTaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTellTale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetCubeRptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetCubeRpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailBCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailBCC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SenderADDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSenderADD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeliReportsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeliReports
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailSigColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailSig
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailToFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailToFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartFormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartForm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SignHtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignHt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SignWidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSignWid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintedRptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintedRpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FileCopyRptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFileCopyRpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ElectronicRptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElectronicRpt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxPrinterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxPrinter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _AddCvrSheet_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnAddCvrSheet_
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UsersRow
            Get
                Return CType(Me.Rows(index),UsersRow)
            End Get
        End Property
        
        Public Event UsersRowChanging As UsersRowChangeEventHandler
        
        Public Event UsersRowChanged As UsersRowChangeEventHandler
        
        Public Event UsersRowDeleting As UsersRowChangeEventHandler
        
        Public Event UsersRowDeleted As UsersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUsersRow(ByVal row As UsersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUsersRow( _
                    ByVal UserID As Integer,  _
                    ByVal UserName As String,  _
                    ByVal Password As String,  _
                    ByVal Level As Integer,  _
                    ByVal Permission As String,  _
                    ByVal PC As String,  _
                    ByVal _Online_ As Boolean,  _
                    ByVal LoggedOn As Date,  _
                    ByVal LoggedOff As Date,  _
                    ByVal Signature() As Byte,  _
                    ByVal SignText As String,  _
                    ByVal StartUp As String,  _
                    ByVal _Warn1_ As Boolean,  _
                    ByVal _Warn2_ As Boolean,  _
                    ByVal _AllowDel_ As Boolean,  _
                    ByVal _AllowEntry_ As Boolean,  _
                    ByVal _AllowFin_ As Boolean,  _
                    ByVal TellTale As Byte,  _
                    ByVal SetCubeRpt As Byte,  _
                    ByVal emailCC As String,  _
                    ByVal emailBCC As String,  _
                    ByVal SenderADD As String,  _
                    ByVal DeliReports As Byte,  _
                    ByVal emailSig As String,  _
                    ByVal emailToFax As String,  _
                    ByVal StartForm As Integer,  _
                    ByVal SignHt As Integer,  _
                    ByVal SignWid As Integer,  _
                    ByVal PrintedRpt As Byte,  _
                    ByVal FileCopyRpt As Byte,  _
                    ByVal ElectronicRpt As Byte,  _
                    ByVal FaxPrinter As Byte,  _
                    ByVal _AddCvrSheet_ As Boolean) As UsersRow
            Dim rowUsersRow As UsersRow = CType(Me.NewRow,UsersRow)
            Dim columnValuesArray() As Object = New Object() {UserID, UserName, Password, Level, Permission, PC, _Online_, LoggedOn, LoggedOff, Signature, SignText, StartUp, _Warn1_, _Warn2_, _AllowDel_, _AllowEntry_, _AllowFin_, TellTale, SetCubeRpt, emailCC, emailBCC, SenderADD, DeliReports, emailSig, emailToFax, StartForm, SignHt, SignWid, PrintedRpt, FileCopyRpt, ElectronicRpt, FaxPrinter, _AddCvrSheet_}
            rowUsersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUsersRow)
            Return rowUsersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByUserID(ByVal UserID As Integer) As UsersRow
            Return CType(Me.Rows.Find(New Object() {UserID}),UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UsersDataTable = CType(MyBase.Clone,UsersDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UsersDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnLevel = MyBase.Columns("Level")
            Me.columnPermission = MyBase.Columns("Permission")
            Me.columnPC = MyBase.Columns("PC")
            Me._columnOnline_ = MyBase.Columns("Online?")
            Me.columnLoggedOn = MyBase.Columns("LoggedOn")
            Me.columnLoggedOff = MyBase.Columns("LoggedOff")
            Me.columnSignature = MyBase.Columns("Signature")
            Me.columnSignText = MyBase.Columns("SignText")
            Me.columnStartUp = MyBase.Columns("StartUp")
            Me._columnWarn1_ = MyBase.Columns("Warn1?")
            Me._columnWarn2_ = MyBase.Columns("Warn2?")
            Me._columnAllowDel_ = MyBase.Columns("AllowDel?")
            Me._columnAllowEntry_ = MyBase.Columns("AllowEntry?")
            Me._columnAllowFin_ = MyBase.Columns("AllowFin?")
            Me.columnTellTale = MyBase.Columns("TellTale")
            Me.columnSetCubeRpt = MyBase.Columns("SetCubeRpt")
            Me.columnemailCC = MyBase.Columns("emailCC")
            Me.columnemailBCC = MyBase.Columns("emailBCC")
            Me.columnSenderADD = MyBase.Columns("SenderADD")
            Me.columnDeliReports = MyBase.Columns("DeliReports")
            Me.columnemailSig = MyBase.Columns("emailSig")
            Me.columnemailToFax = MyBase.Columns("emailToFax")
            Me.columnStartForm = MyBase.Columns("StartForm")
            Me.columnSignHt = MyBase.Columns("SignHt")
            Me.columnSignWid = MyBase.Columns("SignWid")
            Me.columnPrintedRpt = MyBase.Columns("PrintedRpt")
            Me.columnFileCopyRpt = MyBase.Columns("FileCopyRpt")
            Me.columnElectronicRpt = MyBase.Columns("ElectronicRpt")
            Me.columnFaxPrinter = MyBase.Columns("FaxPrinter")
            Me._columnAddCvrSheet_ = MyBase.Columns("AddCvrSheet?")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnLevel = New Global.System.Data.DataColumn("Level", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLevel)
            Me.columnPermission = New Global.System.Data.DataColumn("Permission", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermission)
            Me.columnPC = New Global.System.Data.DataColumn("PC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPC)
            Me._columnOnline_ = New Global.System.Data.DataColumn("Online?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnOnline_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnOnline_")
            Me._columnOnline_.ExtendedProperties.Add("Generator_UserColumnName", "Online?")
            MyBase.Columns.Add(Me._columnOnline_)
            Me.columnLoggedOn = New Global.System.Data.DataColumn("LoggedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoggedOn)
            Me.columnLoggedOff = New Global.System.Data.DataColumn("LoggedOff", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoggedOff)
            Me.columnSignature = New Global.System.Data.DataColumn("Signature", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignature)
            Me.columnSignText = New Global.System.Data.DataColumn("SignText", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignText)
            Me.columnStartUp = New Global.System.Data.DataColumn("StartUp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartUp)
            Me._columnWarn1_ = New Global.System.Data.DataColumn("Warn1?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnWarn1_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnWarn1_")
            Me._columnWarn1_.ExtendedProperties.Add("Generator_UserColumnName", "Warn1?")
            MyBase.Columns.Add(Me._columnWarn1_)
            Me._columnWarn2_ = New Global.System.Data.DataColumn("Warn2?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnWarn2_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnWarn2_")
            Me._columnWarn2_.ExtendedProperties.Add("Generator_UserColumnName", "Warn2?")
            MyBase.Columns.Add(Me._columnWarn2_)
            Me._columnAllowDel_ = New Global.System.Data.DataColumn("AllowDel?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAllowDel_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAllowDel_")
            Me._columnAllowDel_.ExtendedProperties.Add("Generator_UserColumnName", "AllowDel?")
            MyBase.Columns.Add(Me._columnAllowDel_)
            Me._columnAllowEntry_ = New Global.System.Data.DataColumn("AllowEntry?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAllowEntry_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAllowEntry_")
            Me._columnAllowEntry_.ExtendedProperties.Add("Generator_UserColumnName", "AllowEntry?")
            MyBase.Columns.Add(Me._columnAllowEntry_)
            Me._columnAllowFin_ = New Global.System.Data.DataColumn("AllowFin?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAllowFin_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAllowFin_")
            Me._columnAllowFin_.ExtendedProperties.Add("Generator_UserColumnName", "AllowFin?")
            MyBase.Columns.Add(Me._columnAllowFin_)
            Me.columnTellTale = New Global.System.Data.DataColumn("TellTale", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTellTale)
            Me.columnSetCubeRpt = New Global.System.Data.DataColumn("SetCubeRpt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetCubeRpt)
            Me.columnemailCC = New Global.System.Data.DataColumn("emailCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailCC)
            Me.columnemailBCC = New Global.System.Data.DataColumn("emailBCC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailBCC)
            Me.columnSenderADD = New Global.System.Data.DataColumn("SenderADD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSenderADD)
            Me.columnDeliReports = New Global.System.Data.DataColumn("DeliReports", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeliReports)
            Me.columnemailSig = New Global.System.Data.DataColumn("emailSig", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailSig)
            Me.columnemailToFax = New Global.System.Data.DataColumn("emailToFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemailToFax)
            Me.columnStartForm = New Global.System.Data.DataColumn("StartForm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartForm)
            Me.columnSignHt = New Global.System.Data.DataColumn("SignHt", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignHt)
            Me.columnSignWid = New Global.System.Data.DataColumn("SignWid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignWid)
            Me.columnPrintedRpt = New Global.System.Data.DataColumn("PrintedRpt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintedRpt)
            Me.columnFileCopyRpt = New Global.System.Data.DataColumn("FileCopyRpt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFileCopyRpt)
            Me.columnElectronicRpt = New Global.System.Data.DataColumn("ElectronicRpt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElectronicRpt)
            Me.columnFaxPrinter = New Global.System.Data.DataColumn("FaxPrinter", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFaxPrinter)
            Me._columnAddCvrSheet_ = New Global.System.Data.DataColumn("AddCvrSheet?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnAddCvrSheet_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnAddCvrSheet_")
            Me._columnAddCvrSheet_.ExtendedProperties.Add("Generator_UserColumnName", "AddCvrSheet?")
            MyBase.Columns.Add(Me._columnAddCvrSheet_)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserID}, true))
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.Unique = true
            Me.columnUserName.MaxLength = 30
            Me.columnPassword.MaxLength = 20
            Me.columnPermission.MaxLength = 30
            Me.columnPC.MaxLength = 40
            Me.columnSignText.MaxLength = 80
            Me.columnStartUp.MaxLength = 50
            Me.columnemailCC.MaxLength = 80
            Me.columnemailBCC.MaxLength = 80
            Me.columnSenderADD.MaxLength = 30
            Me.columnemailSig.MaxLength = 536870910
            Me.columnemailToFax.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUsersRow() As UsersRow
            Return CType(Me.NewRow,UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UsersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UsersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UsersRowChangedEvent) Is Nothing) Then
                RaiseEvent UsersRowChanged(Me, New UsersRowChangeEvent(CType(e.Row,UsersRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
