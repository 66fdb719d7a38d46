Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class InvoiceRptQryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PastelNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.PastelNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PastelNo' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.PastelNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.ProjectNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectNo' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.ProjectNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateFirst() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DateFirstColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateFirst' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DateFirstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateLast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DateLastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateLast' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DateLastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSent() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DateSentColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSent' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DateSentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalExcl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.TotalExclColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalExcl' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.TotalExclColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VATRate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.VATRateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VATRate' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.VATRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VATAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.VATAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VATAmt' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.VATAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.PaymentNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentNote' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.PaymentNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OurBank() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.OurBankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OurBank' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.OurBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceNote() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.InvoiceNoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceNote' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.InvoiceNoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifiedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.ModifiedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedBy' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.ModifiedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ModifiedOn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.ModifiedOnColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModifiedOn' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.ModifiedOnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Project() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.ProjectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Project' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.ProjectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Unit() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.UnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unit' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.UnitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Qty() As Single
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.QtyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Qty' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.QtyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.RateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rate' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.Logo1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rst() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.RstColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rst' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.RstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvImsVATTotl() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.InvImsVATTotlColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvImsVATTotl' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.InvImsVATTotlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvItmsTotal() As Double
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.InvItmsTotalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvItmsTotal' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.InvItmsTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Select_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry._Select_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Select?' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry._Select_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.PrIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrIX' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.PrIXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactName() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.ContactNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactName' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.ContactNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchRefOur() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.BatchRefOurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchRefOur' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.BatchRefOurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.ProjectRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProjectRef' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.ProjectRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.BatchIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchID' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.BatchIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.BatchNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchNo' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.BatchNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateCast() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DateCastColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateCast' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DateCastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateReported() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInvoiceRptQry.DateReportedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateReported' in table 'InvoiceRptQry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInvoiceRptQry.DateReportedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.ClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientNull()
            Me(Me.tableInvoiceRptQry.ClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOnSiteRealNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.DateOnSiteRealColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOnSiteRealNull()
            Me(Me.tableInvoiceRptQry.DateOnSiteRealColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateGotCubesNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.DateGotCubesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateGotCubesNull()
            Me(Me.tableInvoiceRptQry.DateGotCubesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateCubesWetNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.DateCubesWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCubesWetNull()
            Me(Me.tableInvoiceRptQry.DateCubesWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOnSitePlanNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.DateOnSitePlanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOnSitePlanNull()
            Me(Me.tableInvoiceRptQry.DateOnSitePlanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBiilForNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.BiilForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBiilForNull()
            Me(Me.tableInvoiceRptQry.BiilForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientIXNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.ClientIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientIXNull()
            Me(Me.tableInvoiceRptQry.ClientIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.ContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNull()
            Me(Me.tableInvoiceRptQry.ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysical1Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.Physical1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysical1Null()
            Me(Me.tableInvoiceRptQry.Physical1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysical2Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.Physical2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysical2Null()
            Me(Me.tableInvoiceRptQry.Physical2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysical3Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.Physical3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysical3Null()
            Me(Me.tableInvoiceRptQry.Physical3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.PhysicalCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicalCityNull()
            Me(Me.tableInvoiceRptQry.PhysicalCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostal1Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.Postal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostal1Null()
            Me(Me.tableInvoiceRptQry.Postal1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostal2Null() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.Postal2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostal2Null()
            Me(Me.tableInvoiceRptQry.Postal2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostOfficeNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.PostOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostOfficeNull()
            Me(Me.tableInvoiceRptQry.PostOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tableInvoiceRptQry.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableInvoiceRptQry.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.CellColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellNull()
            Me(Me.tableInvoiceRptQry.CellColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailNull() As Boolean
            Return Me.IsNull(Me.tableInvoiceRptQry.emailColumn)
        End Function
        
    End Class
    
End Class
