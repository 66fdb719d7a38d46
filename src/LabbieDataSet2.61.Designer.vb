Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CubeBatchesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Supplier() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.SupplierColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supplier' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.SupplierColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Truck() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.TruckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Truck' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.TruckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeighBridge() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.WeighBridgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeighBridge' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.WeighBridgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TravelTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.TravelTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TravelTime' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.TravelTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WaitTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.WaitTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WaitTime' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.WaitTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property km() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.kmColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'km' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.kmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MadeBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.MadeByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MadeBy' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.MadeByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DelivBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.DelivByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DelivBy' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.DelivByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EngSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.EngSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngSpec' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.EngSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subcont() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.SubcontColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subcont' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.SubcontColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SeeTest_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._SeeTest_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeeTest?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._SeeTest_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _SubconOK_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._SubconOK_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubconOK?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._SubconOK_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ResultByFax_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._ResultByFax_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultByFax?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._ResultByFax_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ResultPickup_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._ResultPickup_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultPickup?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._ResultPickup_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ResultByEMail_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._ResultByEMail_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultByEMail?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._ResultByEMail_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SlumpSpec() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.SlumpSpecColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlumpSpec' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.SlumpSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SlumpMeasd() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.SlumpMeasdColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SlumpMeasd' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.SlumpMeasdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Chargeable_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._Chargeable_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chargeable?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._Chargeable_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateSignedOut() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.DateSignedOutColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateSignedOut' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.DateSignedOutColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SignedOutBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.SignedOutByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignedOutBy' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.SignedOutByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NoToBill() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.NoToBillColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoToBill' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.NoToBillColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TestPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.TestPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TestPrice' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.TestPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.InvoiceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceNo' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.InvoiceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Printed_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._Printed_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Printed?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._Printed_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BatchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.BatchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BatchDate' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.BatchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApprovingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.ApprovingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovingID' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.ApprovingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Approved_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._Approved_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._Approved_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Rejected_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._Rejected_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._Rejected_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WhyRejected() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.WhyRejectedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WhyRejected' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.WhyRejectedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Note() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.NoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Note' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.NoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ResultByPost_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._ResultByPost_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultByPost?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._ResultByPost_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _EMailed_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._EMailed_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMailed?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._EMailed_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Faxed_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._Faxed_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Faxed?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._Faxed_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PrintedPost_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._PrintedPost_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintedPost?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._PrintedPost_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _PrintedPickUp_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches._PrintedPickUp_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintedPickUp?' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches._PrintedPickUp_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastDays() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.LastDaysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastDays' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.LastDaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastkN() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.LastkNColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastkN' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.LastkNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.InvNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.InvNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Created() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.CreatedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Created' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.CreatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CreatedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.CreatedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CreatedBy' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.CreatedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edited() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.EditedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Edited' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.EditedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCubeBatches.EditedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EditedBy' in table 'CubeBatches' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCubeBatches.EditedByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProjectsRowParent() As ProjectsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("ProjectsCubeBatches")),ProjectsRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("ProjectsCubeBatches"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoicesRow() As InvoicesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("InvoicesCubeBatches")),InvoicesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("InvoicesCubeBatches"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientIXNull() As Boolean
            Return Me.IsNull(Me.tableCubeBatches.ClientIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientIXNull()
            Me(Me.tableCubeBatches.ClientIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectNoNull() As Boolean
            Return Me.IsNull(Me.tableCubeBatches.ProjectNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectNoNull()
            Me(Me.tableCubeBatches.ProjectNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchNoNull() As Boolean
            Return Me.IsNull(Me.tableCubeBatches.BatchNoColumn)
        End Function
        
    End Class
    
End Class
