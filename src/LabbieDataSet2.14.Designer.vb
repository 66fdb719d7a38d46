Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceRptQryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInvoiceRptQryRow(ByVal Client As String, ByVal DateOnSiteReal As Date, ByVal DateGotCubes As Date, ByVal DateCubesWet As Date, ByVal DateOnSitePlan As Date, ByVal BiilFor As String, ByVal ClientIX As String, ByVal Contact As String, ByVal Physical1 As String, ByVal Physical2 As String, ByVal Physical3 As String, ByVal PhysicalCity As String, ByVal Postal1 As String, ByVal Postal2 As String, ByVal PostOffice As String, ByVal Tel As String, ByVal Fax As String, ByVal Cell As String, ByVal email As String, ByVal RefOur As String, ByVal PastelNo As String, ByVal ProjectNo As Integer, ByVal DateFirst As Date, ByVal DateLast As Date, ByVal DateSent As Date, ByVal TotalExcl As Decimal, ByVal VATRate As Single, ByVal VATAmt As Decimal, ByVal PaymentNote As String, ByVal OurBank As String, ByVal InvoiceNote As String, ByVal ModifiedBy As String, ByVal ModifiedOn As Date, ByVal Project As String, ByVal Description As String, ByVal Unit As String, ByVal Qty As Single, ByVal Rate As Decimal, ByVal Logo() As Byte, ByVal Logo1() As Byte, ByVal Rst As Double, ByVal InvImsVATTotl As Double, ByVal InvItmsTotal As Double, ByVal _Select_ As Boolean, ByVal PrIX As String, ByVal ContactName As String, ByVal BatchRefOur As String, ByVal Status As String, ByVal ProjectRef As String, ByVal BatchID As Integer, ByVal BatchNo As Integer, ByVal DateCast As Date, ByVal DateReported As Date) As InvoiceRptQryRow
            Dim rowInvoiceRptQryRow As InvoiceRptQryRow = CType(Me.NewRow,InvoiceRptQryRow)
            Dim columnValuesArray() As Object = New Object() {Client, DateOnSiteReal, DateGotCubes, DateCubesWet, DateOnSitePlan, BiilFor, ClientIX, Contact, Physical1, Physical2, Physical3, PhysicalCity, Postal1, Postal2, PostOffice, Tel, Fax, Cell, email, Nothing, RefOur, PastelNo, ProjectNo, DateFirst, DateLast, DateSent, TotalExcl, VATRate, VATAmt, PaymentNote, OurBank, InvoiceNote, ModifiedBy, ModifiedOn, Project, Description, Unit, Qty, Rate, Logo, Logo1, Rst, InvImsVATTotl, InvItmsTotal, _Select_, PrIX, ContactName, BatchRefOur, Status, ProjectRef, BatchID, BatchNo, DateCast, DateReported}
            rowInvoiceRptQryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInvoiceRptQryRow)
            Return rowInvoiceRptQryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceRptQryDataTable = CType(MyBase.Clone,InvoiceRptQryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoiceRptQryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnClient = MyBase.Columns("Client")
            Me.columnDateOnSiteReal = MyBase.Columns("DateOnSiteReal")
            Me.columnDateGotCubes = MyBase.Columns("DateGotCubes")
            Me.columnDateCubesWet = MyBase.Columns("DateCubesWet")
            Me.columnDateOnSitePlan = MyBase.Columns("DateOnSitePlan")
            Me.columnBiilFor = MyBase.Columns("BiilFor")
            Me.columnClientIX = MyBase.Columns("ClientIX")
            Me.columnContact = MyBase.Columns("Contact")
            Me.columnPhysical1 = MyBase.Columns("Physical1")
            Me.columnPhysical2 = MyBase.Columns("Physical2")
            Me.columnPhysical3 = MyBase.Columns("Physical3")
            Me.columnPhysicalCity = MyBase.Columns("PhysicalCity")
            Me.columnPostal1 = MyBase.Columns("Postal1")
            Me.columnPostal2 = MyBase.Columns("Postal2")
            Me.columnPostOffice = MyBase.Columns("PostOffice")
            Me.columnTel = MyBase.Columns("Tel")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnCell = MyBase.Columns("Cell")
            Me.columnemail = MyBase.Columns("email")
            Me.columnInvNo = MyBase.Columns("InvNo")
            Me.columnRefOur = MyBase.Columns("RefOur")
            Me.columnPastelNo = MyBase.Columns("PastelNo")
            Me.columnProjectNo = MyBase.Columns("ProjectNo")
            Me.columnDateFirst = MyBase.Columns("DateFirst")
            Me.columnDateLast = MyBase.Columns("DateLast")
            Me.columnDateSent = MyBase.Columns("DateSent")
            Me.columnTotalExcl = MyBase.Columns("TotalExcl")
            Me.columnVATRate = MyBase.Columns("VATRate")
            Me.columnVATAmt = MyBase.Columns("VATAmt")
            Me.columnPaymentNote = MyBase.Columns("PaymentNote")
            Me.columnOurBank = MyBase.Columns("OurBank")
            Me.columnInvoiceNote = MyBase.Columns("InvoiceNote")
            Me.columnModifiedBy = MyBase.Columns("ModifiedBy")
            Me.columnModifiedOn = MyBase.Columns("ModifiedOn")
            Me.columnProject = MyBase.Columns("Project")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnUnit = MyBase.Columns("Unit")
            Me.columnQty = MyBase.Columns("Qty")
            Me.columnRate = MyBase.Columns("Rate")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnRst = MyBase.Columns("Rst")
            Me.columnInvImsVATTotl = MyBase.Columns("InvImsVATTotl")
            Me.columnInvItmsTotal = MyBase.Columns("InvItmsTotal")
            Me._columnSelect_ = MyBase.Columns("Select?")
            Me.columnPrIX = MyBase.Columns("PrIX")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnBatchRefOur = MyBase.Columns("BatchRefOur")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnProjectRef = MyBase.Columns("ProjectRef")
            Me.columnBatchID = MyBase.Columns("BatchID")
            Me.columnBatchNo = MyBase.Columns("BatchNo")
            Me.columnDateCast = MyBase.Columns("DateCast")
            Me.columnDateReported = MyBase.Columns("DateReported")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnClient = New Global.System.Data.DataColumn("Client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient)
            Me.columnDateOnSiteReal = New Global.System.Data.DataColumn("DateOnSiteReal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOnSiteReal)
            Me.columnDateGotCubes = New Global.System.Data.DataColumn("DateGotCubes", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateGotCubes)
            Me.columnDateCubesWet = New Global.System.Data.DataColumn("DateCubesWet", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCubesWet)
            Me.columnDateOnSitePlan = New Global.System.Data.DataColumn("DateOnSitePlan", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOnSitePlan)
            Me.columnBiilFor = New Global.System.Data.DataColumn("BiilFor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBiilFor)
            Me.columnClientIX = New Global.System.Data.DataColumn("ClientIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientIX)
            Me.columnContact = New Global.System.Data.DataColumn("Contact", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContact)
            Me.columnPhysical1 = New Global.System.Data.DataColumn("Physical1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysical1)
            Me.columnPhysical2 = New Global.System.Data.DataColumn("Physical2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysical2)
            Me.columnPhysical3 = New Global.System.Data.DataColumn("Physical3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysical3)
            Me.columnPhysicalCity = New Global.System.Data.DataColumn("PhysicalCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysicalCity)
            Me.columnPostal1 = New Global.System.Data.DataColumn("Postal1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostal1)
            Me.columnPostal2 = New Global.System.Data.DataColumn("Postal2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostal2)
            Me.columnPostOffice = New Global.System.Data.DataColumn("PostOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostOffice)
            Me.columnTel = New Global.System.Data.DataColumn("Tel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnCell = New Global.System.Data.DataColumn("Cell", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCell)
            Me.columnemail = New Global.System.Data.DataColumn("email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemail)
            Me.columnInvNo = New Global.System.Data.DataColumn("InvNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvNo)
            Me.columnRefOur = New Global.System.Data.DataColumn("RefOur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefOur)
            Me.columnPastelNo = New Global.System.Data.DataColumn("PastelNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPastelNo)
            Me.columnProjectNo = New Global.System.Data.DataColumn("ProjectNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectNo)
            Me.columnDateFirst = New Global.System.Data.DataColumn("DateFirst", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateFirst)
            Me.columnDateLast = New Global.System.Data.DataColumn("DateLast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateLast)
            Me.columnDateSent = New Global.System.Data.DataColumn("DateSent", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateSent)
            Me.columnTotalExcl = New Global.System.Data.DataColumn("TotalExcl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalExcl)
            Me.columnVATRate = New Global.System.Data.DataColumn("VATRate", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATRate)
            Me.columnVATAmt = New Global.System.Data.DataColumn("VATAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVATAmt)
            Me.columnPaymentNote = New Global.System.Data.DataColumn("PaymentNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaymentNote)
            Me.columnOurBank = New Global.System.Data.DataColumn("OurBank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOurBank)
            Me.columnInvoiceNote = New Global.System.Data.DataColumn("InvoiceNote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNote)
            Me.columnModifiedBy = New Global.System.Data.DataColumn("ModifiedBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedBy)
            Me.columnModifiedOn = New Global.System.Data.DataColumn("ModifiedOn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifiedOn)
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnUnit = New Global.System.Data.DataColumn("Unit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnit)
            Me.columnQty = New Global.System.Data.DataColumn("Qty", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQty)
            Me.columnRate = New Global.System.Data.DataColumn("Rate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRate)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnLogo1 = New Global.System.Data.DataColumn("Logo1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo1)
            Me.columnRst = New Global.System.Data.DataColumn("Rst", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRst)
            Me.columnInvImsVATTotl = New Global.System.Data.DataColumn("InvImsVATTotl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvImsVATTotl)
            Me.columnInvItmsTotal = New Global.System.Data.DataColumn("InvItmsTotal", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvItmsTotal)
            Me._columnSelect_ = New Global.System.Data.DataColumn("Select?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSelect_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSelect_")
            Me._columnSelect_.ExtendedProperties.Add("Generator_UserColumnName", "Select?")
            MyBase.Columns.Add(Me._columnSelect_)
            Me.columnPrIX = New Global.System.Data.DataColumn("PrIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrIX)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columnBatchRefOur = New Global.System.Data.DataColumn("BatchRefOur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchRefOur)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnProjectRef = New Global.System.Data.DataColumn("ProjectRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectRef)
            Me.columnBatchID = New Global.System.Data.DataColumn("BatchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchID)
            Me.columnBatchNo = New Global.System.Data.DataColumn("BatchNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchNo)
            Me.columnDateCast = New Global.System.Data.DataColumn("DateCast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCast)
            Me.columnDateReported = New Global.System.Data.DataColumn("DateReported", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReported)
            Me.columnClient.MaxLength = 50
            Me.columnBiilFor.MaxLength = 50
            Me.columnClientIX.MaxLength = 8
            Me.columnContact.MaxLength = 50
            Me.columnPhysical1.MaxLength = 50
            Me.columnPhysical2.MaxLength = 50
            Me.columnPhysical3.MaxLength = 50
            Me.columnPhysicalCity.MaxLength = 50
            Me.columnPostal1.MaxLength = 50
            Me.columnPostal2.MaxLength = 50
            Me.columnPostOffice.MaxLength = 50
            Me.columnTel.MaxLength = 15
            Me.columnFax.MaxLength = 15
            Me.columnCell.MaxLength = 15
            Me.columnemail.MaxLength = 100
            Me.columnInvNo.AutoIncrement = true
            Me.columnRefOur.MaxLength = 40
            Me.columnPastelNo.MaxLength = 20
            Me.columnPaymentNote.MaxLength = 80
            Me.columnOurBank.MaxLength = 100
            Me.columnInvoiceNote.MaxLength = 250
            Me.columnModifiedBy.MaxLength = 24
            Me.columnProject.MaxLength = 50
            Me.columnDescription.MaxLength = 250
            Me.columnUnit.MaxLength = 10
            Me.columnRst.ReadOnly = true
            Me.columnInvImsVATTotl.ReadOnly = true
            Me.columnInvItmsTotal.ReadOnly = true
            Me.columnPrIX.MaxLength = 10
            Me.columnContactName.MaxLength = 50
            Me.columnBatchRefOur.MaxLength = 40
            Me.columnStatus.MaxLength = 15
            Me.columnProjectRef.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInvoiceRptQryRow() As InvoiceRptQryRow
            Return CType(Me.NewRow,InvoiceRptQryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoiceRptQryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoiceRptQryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InvoiceRptQryRowChanged(Me, New InvoiceRptQryRowChangeEvent(CType(e.Row,InvoiceRptQryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InvoiceRptQryRowChanging(Me, New InvoiceRptQryRowChangeEvent(CType(e.Row,InvoiceRptQryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InvoiceRptQryRowDeleted(Me, New InvoiceRptQryRowChangeEvent(CType(e.Row,InvoiceRptQryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InvoiceRptQryRowDeleting(Me, New InvoiceRptQryRowChangeEvent(CType(e.Row,InvoiceRptQryRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInvoiceRptQryRow(ByVal row As InvoiceRptQryRow)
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
            attribute2.FixedValue = "InvoiceRptQryDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProjectPricesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnClientIX As Global.System.Data.DataColumn
        
        Private columnProjectNo As Global.System.Data.DataColumn
        
        Private columnRate As Global.System.Data.DataColumn
        
        Private columnModifiedBy As Global.System.Data.DataColumn
        
        Private columnModifiedOn As Global.System.Data.DataColumn
        
        Private columnBillFor As Global.System.Data.DataColumn
        
        Private columnPrIX As Global.System.Data.DataColumn
        
        Private columnTick As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProjectPrices"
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
        Public ReadOnly Property ClientIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProjectNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProjectNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModifiedByColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedBy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ModifiedOnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifiedOn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TickColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTick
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectPricesRow
            Get
                Return CType(Me.Rows(index),ProjectPricesRow)
            End Get
        End Property
        
        Public Event ProjectPricesRowChanging As ProjectPricesRowChangeEventHandler
        
        Public Event ProjectPricesRowChanged As ProjectPricesRowChangeEventHandler
        
        Public Event ProjectPricesRowDeleting As ProjectPricesRowChangeEventHandler
        
        Public Event ProjectPricesRowDeleted As ProjectPricesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProjectPricesRow(ByVal row As ProjectPricesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
