Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MODdataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDryDensNull() As Boolean
            Return Me.IsNull(Me.tableMODdata.DryDensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDryDensNull()
            Me(Me.tableMODdata.DryDensColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SetupRow
        Inherits Global.System.Data.DataRow
        
        Private tableSetup As SetupDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSetup = CType(Me.Table,SetupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Return CType(Me(Me.tableSetup.CompanyColumn),String)
            End Get
            Set
                Me(Me.tableSetup.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Physical1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Physical1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physical1' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Physical1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Physical2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Physical2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physical2' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Physical2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Physical3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Physical3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physical3' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Physical3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhysicalCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.PhysicalCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicalCity' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.PhysicalCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postal1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Postal1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postal1' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Postal1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postal2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Postal2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postal2' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Postal2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postal3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Postal3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postal3' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Postal3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostOffice() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.PostOfficeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostOffice' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.PostOfficeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.PostcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postcode' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.PostcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.TelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.TelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VATNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.VATNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VATNo' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.VATNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VATRate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSetup.VATRateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VATRate' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.VATRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.PaymentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentNote' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.PaymentNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OurBank() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.OurBankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OurBank' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.OurBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.InvoiceNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceNote' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.InvoiceNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HeadNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.HeadNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HeadNote' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.HeadNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FootNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.FootNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FootNote' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.FootNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSetup.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LogoPlace() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.LogoPlaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogoPlace' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.LogoPlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Logo1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1Place() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Logo1PlaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1Place' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Logo1PlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo2() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Logo2Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo2' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Logo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo2Place() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Logo2PlaceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo2Place' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Logo2PlaceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Font1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Font1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Font1' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Font1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Font2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Font2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Font2' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Font2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Font3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Font3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Font3' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Font3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DBVersion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.DBVersionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DBVersion' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.DBVersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientRefNoOfLetters() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.ClientRefNoOfLettersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientRefNoOfLetters' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.ClientRefNoOfLettersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClientRefNoOfNumbers() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.ClientRefNoOfNumbersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientRefNoOfNumbers' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.ClientRefNoOfNumbersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.ProjectRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectRef' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.ProjectRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.BatchRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchRef' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.BatchRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.CubeRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CubeRef' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.CubeRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.SampleRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleRef' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.SampleRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjResetEvery() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.ProjResetEveryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjResetEvery' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.ProjResetEveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatResetEvery() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.BatResetEveryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatResetEvery' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.BatResetEveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeResetEvery() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.CubeResetEveryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CubeResetEvery' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.CubeResetEveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SampleResetEvery() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.SampleResetEveryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SampleResetEvery' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.SampleResetEveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ServerAdd() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.ServerAddColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServerAdd' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.ServerAddColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemarksCubes() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.RemarksCubesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemarksCubes' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.RemarksCubesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HtHeader() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.HtHeaderColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HtHeader' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.HtHeaderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HtFooter() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.HtFooterColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HtFooter' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.HtFooterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetCubeRpt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSetup.SetCubeRptColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetCubeRpt' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.SetCubeRptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Path() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Path' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.PathColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
