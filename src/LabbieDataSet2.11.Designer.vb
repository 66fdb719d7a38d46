Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCubeStrenghDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateDue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateDue2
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As qryCubeStrenghRow
            Get
                Return CType(Me.Rows(index),qryCubeStrenghRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddqryCubeStrenghRow(ByVal row As qryCubeStrenghRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddqryCubeStrenghRow( _
                    ByVal Project As String,  _
                    ByVal Position As String,  _
                    ByVal ReqdMPa As Double,  _
                    ByVal Supplier As String,  _
                    ByVal MadeBy As String,  _
                    ByVal LabTester As String,  _
                    ByVal EngSpec As String,  _
                    ByVal DelivBy As String,  _
                    ByVal SlumpSpec As Double,  _
                    ByVal SlumpMeasd As Double,  _
                    ByVal Truck As String,  _
                    ByVal DateOnSiteReal As Date,  _
                    ByVal DateCubesWet As Date,  _
                    ByVal parentCubeBatchesRowByCubeBatchesCubes2 As CubeBatchesRow,  _
                    ByVal ClientRef As String,  _
                    ByVal DateCast As Date,  _
                    ByVal DateDone As Date,  _
                    ByVal Days As Double,  _
                    ByVal DayMPa As Double,  _
                    ByVal Size As Double,  _
                    ByVal Mass As Double,  _
                    ByVal Load As Double,  _
                    ByVal Strength As Double,  _
                    ByVal Expr1 As Double,  _
                    ByVal Press As String,  _
                    ByVal Scale As String,  _
                    ByVal CubeIX As String,  _
                    ByVal Client As String,  _
                    ByVal Postal1 As String,  _
                    ByVal Postal2 As String,  _
                    ByVal PostOffice As String,  _
                    ByVal Postcode As String,  _
                    ByVal Fax As String,  _
                    ByVal ContactName As String,  _
                    ByVal RefYour As String,  _
                    ByVal RefOur As String,  _
                    ByVal _Printed_ As Boolean,  _
                    ByVal ProjectNo As Integer,  _
                    ByVal ClientIX As String,  _
                    ByVal DateReported As Date,  _
                    ByVal DateDue As Date,  _
                    ByVal Logo() As Byte,  _
                    ByVal Company As String,  _
                    ByVal _Approved_ As Boolean,  _
                    ByVal Signature() As Byte,  _
                    ByVal FailPattn As Integer,  _
                    ByVal Size2 As Double,  _
                    ByVal _Blocked_ As Boolean,  _
                    ByVal _Rejected_ As Boolean,  _
                    ByVal ApprovingID As Integer,  _
                    ByVal _ResultByFax_ As Boolean,  _
                    ByVal _ResultPickup_ As Boolean,  _
                    ByVal _ResultByEMail_ As Boolean,  _
                    ByVal _ResultByPost_ As Boolean,  _
                    ByVal Logo1() As Byte,  _
                    ByVal Condition As String,  _
                    ByVal Problems As String,  _
                    ByVal CubeDate As Date,  _
                    ByVal Email As String,  _
                    ByVal DateDue2 As Date) As qryCubeStrenghRow
            Dim rowqryCubeStrenghRow As qryCubeStrenghRow = CType(Me.NewRow,qryCubeStrenghRow)
            Dim columnValuesArray() As Object = New Object() {Project, Position, ReqdMPa, Supplier, MadeBy, LabTester, EngSpec, DelivBy, SlumpSpec, SlumpMeasd, Truck, DateOnSiteReal, DateCubesWet, Nothing, ClientRef, DateCast, DateDone, Days, DayMPa, Size, Mass, Load, Strength, Expr1, Press, Scale, CubeIX, Client, Postal1, Postal2, PostOffice, Postcode, Fax, ContactName, RefYour, RefOur, _Printed_, ProjectNo, ClientIX, DateReported, DateDue, Logo, Company, _Approved_, Signature, FailPattn, Size2, _Blocked_, _Rejected_, ApprovingID, _ResultByFax_, _ResultPickup_, _ResultByEMail_, _ResultByPost_, Logo1, Condition, Problems, CubeDate, Email, DateDue2}
            If (Not (parentCubeBatchesRowByCubeBatchesCubes2) Is Nothing) Then
                columnValuesArray(13) = parentCubeBatchesRowByCubeBatchesCubes2(0)
            End If
            rowqryCubeStrenghRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowqryCubeStrenghRow)
            Return rowqryCubeStrenghRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As qryCubeStrenghDataTable = CType(MyBase.Clone,qryCubeStrenghDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New qryCubeStrenghDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnProject = MyBase.Columns("Project")
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnReqdMPa = MyBase.Columns("ReqdMPa")
            Me.columnSupplier = MyBase.Columns("Supplier")
            Me.columnMadeBy = MyBase.Columns("MadeBy")
            Me.columnLabTester = MyBase.Columns("LabTester")
            Me.columnEngSpec = MyBase.Columns("EngSpec")
            Me.columnDelivBy = MyBase.Columns("DelivBy")
            Me.columnSlumpSpec = MyBase.Columns("SlumpSpec")
            Me.columnSlumpMeasd = MyBase.Columns("SlumpMeasd")
            Me.columnTruck = MyBase.Columns("Truck")
            Me.columnDateOnSiteReal = MyBase.Columns("DateOnSiteReal")
            Me.columnDateCubesWet = MyBase.Columns("DateCubesWet")
            Me.columnBatchID = MyBase.Columns("BatchID")
            Me.columnClientRef = MyBase.Columns("ClientRef")
            Me.columnDateCast = MyBase.Columns("DateCast")
            Me.columnDateDone = MyBase.Columns("DateDone")
            Me.columnDays = MyBase.Columns("Days")
            Me.columnDayMPa = MyBase.Columns("DayMPa")
            Me.columnSize = MyBase.Columns("Size")
            Me.columnMass = MyBase.Columns("Mass")
            Me.columnLoad = MyBase.Columns("Load")
            Me.columnStrength = MyBase.Columns("Strength")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnPress = MyBase.Columns("Press")
            Me.columnScale = MyBase.Columns("Scale")
            Me.columnCubeIX = MyBase.Columns("CubeIX")
            Me.columnClient = MyBase.Columns("Client")
            Me.columnPostal1 = MyBase.Columns("Postal1")
            Me.columnPostal2 = MyBase.Columns("Postal2")
            Me.columnPostOffice = MyBase.Columns("PostOffice")
            Me.columnPostcode = MyBase.Columns("Postcode")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnContactName = MyBase.Columns("ContactName")
            Me.columnRefYour = MyBase.Columns("RefYour")
            Me.columnRefOur = MyBase.Columns("RefOur")
            Me._columnPrinted_ = MyBase.Columns("Printed?")
            Me.columnProjectNo = MyBase.Columns("ProjectNo")
            Me.columnClientIX = MyBase.Columns("ClientIX")
            Me.columnDateReported = MyBase.Columns("DateReported")
            Me.columnDateDue = MyBase.Columns("DateDue")
            Me.columnLogo = MyBase.Columns("Logo")
            Me.columnCompany = MyBase.Columns("Company")
            Me._columnApproved_ = MyBase.Columns("Approved?")
            Me.columnSignature = MyBase.Columns("Signature")
            Me.columnFailPattn = MyBase.Columns("FailPattn")
            Me.columnSize2 = MyBase.Columns("Size2")
            Me._columnBlocked_ = MyBase.Columns("Blocked?")
            Me._columnRejected_ = MyBase.Columns("Rejected?")
            Me.columnApprovingID = MyBase.Columns("ApprovingID")
            Me._columnResultByFax_ = MyBase.Columns("ResultByFax?")
            Me._columnResultPickup_ = MyBase.Columns("ResultPickup?")
            Me._columnResultByEMail_ = MyBase.Columns("ResultByEMail?")
            Me._columnResultByPost_ = MyBase.Columns("ResultByPost?")
            Me.columnLogo1 = MyBase.Columns("Logo1")
            Me.columnCondition = MyBase.Columns("Condition")
            Me.columnProblems = MyBase.Columns("Problems")
            Me.columnCubeDate = MyBase.Columns("CubeDate")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnDateDue2 = MyBase.Columns("DateDue2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnProject = New Global.System.Data.DataColumn("Project", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProject)
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnReqdMPa = New Global.System.Data.DataColumn("ReqdMPa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReqdMPa)
            Me.columnSupplier = New Global.System.Data.DataColumn("Supplier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplier)
            Me.columnMadeBy = New Global.System.Data.DataColumn("MadeBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMadeBy)
            Me.columnLabTester = New Global.System.Data.DataColumn("LabTester", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLabTester)
            Me.columnEngSpec = New Global.System.Data.DataColumn("EngSpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEngSpec)
            Me.columnDelivBy = New Global.System.Data.DataColumn("DelivBy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelivBy)
            Me.columnSlumpSpec = New Global.System.Data.DataColumn("SlumpSpec", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlumpSpec)
            Me.columnSlumpMeasd = New Global.System.Data.DataColumn("SlumpMeasd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSlumpMeasd)
            Me.columnTruck = New Global.System.Data.DataColumn("Truck", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTruck)
            Me.columnDateOnSiteReal = New Global.System.Data.DataColumn("DateOnSiteReal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOnSiteReal)
            Me.columnDateCubesWet = New Global.System.Data.DataColumn("DateCubesWet", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCubesWet)
            Me.columnBatchID = New Global.System.Data.DataColumn("BatchID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBatchID)
            Me.columnClientRef = New Global.System.Data.DataColumn("ClientRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientRef)
            Me.columnDateCast = New Global.System.Data.DataColumn("DateCast", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateCast)
            Me.columnDateDone = New Global.System.Data.DataColumn("DateDone", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDone)
            Me.columnDays = New Global.System.Data.DataColumn("Days", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDays)
            Me.columnDayMPa = New Global.System.Data.DataColumn("DayMPa", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayMPa)
            Me.columnSize = New Global.System.Data.DataColumn("Size", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSize)
            Me.columnMass = New Global.System.Data.DataColumn("Mass", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMass)
            Me.columnLoad = New Global.System.Data.DataColumn("Load", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoad)
            Me.columnStrength = New Global.System.Data.DataColumn("Strength", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrength)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnPress = New Global.System.Data.DataColumn("Press", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPress)
            Me.columnScale = New Global.System.Data.DataColumn("Scale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScale)
            Me.columnCubeIX = New Global.System.Data.DataColumn("CubeIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCubeIX)
            Me.columnClient = New Global.System.Data.DataColumn("Client", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient)
            Me.columnPostal1 = New Global.System.Data.DataColumn("Postal1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostal1)
            Me.columnPostal2 = New Global.System.Data.DataColumn("Postal2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostal2)
            Me.columnPostOffice = New Global.System.Data.DataColumn("PostOffice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostOffice)
            Me.columnPostcode = New Global.System.Data.DataColumn("Postcode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostcode)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnContactName = New Global.System.Data.DataColumn("ContactName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactName)
            Me.columnRefYour = New Global.System.Data.DataColumn("RefYour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefYour)
            Me.columnRefOur = New Global.System.Data.DataColumn("RefOur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefOur)
            Me._columnPrinted_ = New Global.System.Data.DataColumn("Printed?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnPrinted_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnPrinted_")
            Me._columnPrinted_.ExtendedProperties.Add("Generator_UserColumnName", "Printed?")
            MyBase.Columns.Add(Me._columnPrinted_)
            Me.columnProjectNo = New Global.System.Data.DataColumn("ProjectNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProjectNo)
            Me.columnClientIX = New Global.System.Data.DataColumn("ClientIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientIX)
            Me.columnDateReported = New Global.System.Data.DataColumn("DateReported", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateReported)
            Me.columnDateDue = New Global.System.Data.DataColumn("DateDue", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDue)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.columnCompany = New Global.System.Data.DataColumn("Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompany)
            Me._columnApproved_ = New Global.System.Data.DataColumn("Approved?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnApproved_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnApproved_")
            Me._columnApproved_.ExtendedProperties.Add("Generator_UserColumnName", "Approved?")
            MyBase.Columns.Add(Me._columnApproved_)
            Me.columnSignature = New Global.System.Data.DataColumn("Signature", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSignature)
            Me.columnFailPattn = New Global.System.Data.DataColumn("FailPattn", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFailPattn)
            Me.columnSize2 = New Global.System.Data.DataColumn("Size2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSize2)
            Me._columnBlocked_ = New Global.System.Data.DataColumn("Blocked?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBlocked_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBlocked_")
            Me._columnBlocked_.ExtendedProperties.Add("Generator_UserColumnName", "Blocked?")
            MyBase.Columns.Add(Me._columnBlocked_)
            Me._columnRejected_ = New Global.System.Data.DataColumn("Rejected?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRejected_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRejected_")
            Me._columnRejected_.ExtendedProperties.Add("Generator_UserColumnName", "Rejected?")
            MyBase.Columns.Add(Me._columnRejected_)
            Me.columnApprovingID = New Global.System.Data.DataColumn("ApprovingID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApprovingID)
            Me._columnResultByFax_ = New Global.System.Data.DataColumn("ResultByFax?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByFax_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByFax_")
            Me._columnResultByFax_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByFax?")
            MyBase.Columns.Add(Me._columnResultByFax_)
            Me._columnResultPickup_ = New Global.System.Data.DataColumn("ResultPickup?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultPickup_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultPickup_")
            Me._columnResultPickup_.ExtendedProperties.Add("Generator_UserColumnName", "ResultPickup?")
            MyBase.Columns.Add(Me._columnResultPickup_)
            Me._columnResultByEMail_ = New Global.System.Data.DataColumn("ResultByEMail?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByEMail_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByEMail_")
            Me._columnResultByEMail_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByEMail?")
            MyBase.Columns.Add(Me._columnResultByEMail_)
            Me._columnResultByPost_ = New Global.System.Data.DataColumn("ResultByPost?", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me._columnResultByPost_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnResultByPost_")
            Me._columnResultByPost_.ExtendedProperties.Add("Generator_UserColumnName", "ResultByPost?")
            MyBase.Columns.Add(Me._columnResultByPost_)
            Me.columnLogo1 = New Global.System.Data.DataColumn("Logo1", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo1)
            Me.columnCondition = New Global.System.Data.DataColumn("Condition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondition)
            Me.columnProblems = New Global.System.Data.DataColumn("Problems", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProblems)
            Me.columnCubeDate = New Global.System.Data.DataColumn("CubeDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCubeDate)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnDateDue2 = New Global.System.Data.DataColumn("DateDue2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateDue2)
            Me.columnProject.MaxLength = 50
            Me.columnPosition.MaxLength = 250
            Me.columnSupplier.MaxLength = 80
            Me.columnMadeBy.MaxLength = 80
            Me.columnLabTester.MaxLength = 80
            Me.columnEngSpec.MaxLength = 80
            Me.columnDelivBy.MaxLength = 80
            Me.columnTruck.MaxLength = 80
            Me.columnClientRef.MaxLength = 80
            Me.columnPress.MaxLength = 80
            Me.columnScale.MaxLength = 80
            Me.columnCubeIX.MaxLength = 12
            Me.columnClient.MaxLength = 50
            Me.columnPostal1.MaxLength = 50
            Me.columnPostal2.MaxLength = 50
            Me.columnPostOffice.MaxLength = 50
            Me.columnPostcode.MaxLength = 4
            Me.columnFax.MaxLength = 15
            Me.columnContactName.MaxLength = 50
            Me.columnRefYour.MaxLength = 40
            Me.columnRefOur.MaxLength = 40
            Me.columnClientIX.MaxLength = 8
            Me.columnCompany.MaxLength = 50
            Me.columnCondition.MaxLength = 80
            Me.columnProblems.MaxLength = 255
            Me.columnEmail.MaxLength = 80
            Me.columnDateDue2.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewqryCubeStrenghRow() As qryCubeStrenghRow
            Return CType(Me.NewRow,qryCubeStrenghRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New qryCubeStrenghRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(qryCubeStrenghRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.qryCubeStrenghRowChangedEvent) Is Nothing) Then
                RaiseEvent qryCubeStrenghRowChanged(Me, New qryCubeStrenghRowChangeEvent(CType(e.Row,qryCubeStrenghRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.qryCubeStrenghRowChangingEvent) Is Nothing) Then
                RaiseEvent qryCubeStrenghRowChanging(Me, New qryCubeStrenghRowChangeEvent(CType(e.Row,qryCubeStrenghRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.qryCubeStrenghRowDeletedEvent) Is Nothing) Then
                RaiseEvent qryCubeStrenghRowDeleted(Me, New qryCubeStrenghRowChangeEvent(CType(e.Row,qryCubeStrenghRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.qryCubeStrenghRowDeletingEvent) Is Nothing) Then
                RaiseEvent qryCubeStrenghRowDeleting(Me, New qryCubeStrenghRowChangeEvent(CType(e.Row,qryCubeStrenghRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveqryCubeStrenghRow(ByVal row As qryCubeStrenghRow)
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
            attribute2.FixedValue = "qryCubeStrenghDataTable"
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
    End Class
    
End Class
