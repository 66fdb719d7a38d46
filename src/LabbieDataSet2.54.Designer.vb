Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class qryCubeStrenghRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Company() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Company' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Approved_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh._Approved_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Approved?' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh._Approved_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Signature() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.SignatureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signature' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.SignatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FailPattn() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.FailPattnColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FailPattn' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.FailPattnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.Size2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Size2' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.Size2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Blocked_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh._Blocked_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Blocked?' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh._Blocked_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Rejected_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh._Rejected_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rejected?' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh._Rejected_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApprovingID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ApprovingIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApprovingID' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ApprovingIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ResultByFax_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh._ResultByFax_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultByFax?' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh._ResultByFax_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ResultPickup_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh._ResultPickup_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultPickup?' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh._ResultPickup_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ResultByEMail_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh._ResultByEMail_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultByEMail?' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh._ResultByEMail_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _ResultByPost_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh._ResultByPost_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultByPost?' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh._ResultByPost_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo1() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.Logo1Column),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo1' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.Logo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Condition() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Condition' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Problems() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.ProblemsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Problems' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.ProblemsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.CubeDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CubeDate' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.CubeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateDue2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableqryCubeStrengh.DateDue2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDue2' in table 'qryCubeStrengh' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableqryCubeStrengh.DateDue2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CubeBatchesRow() As CubeBatchesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CubeBatchesCubes2")),CubeBatchesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CubeBatchesCubes2"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.ProjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectNull()
            Me(Me.tableqryCubeStrengh.ProjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPositionNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.PositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPositionNull()
            Me(Me.tableqryCubeStrengh.PositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReqdMPaNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.ReqdMPaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReqdMPaNull()
            Me(Me.tableqryCubeStrengh.ReqdMPaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupplierNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.SupplierColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupplierNull()
            Me(Me.tableqryCubeStrengh.SupplierColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMadeByNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.MadeByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMadeByNull()
            Me(Me.tableqryCubeStrengh.MadeByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLabTesterNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.LabTesterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLabTesterNull()
            Me(Me.tableqryCubeStrengh.LabTesterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEngSpecNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.EngSpecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEngSpecNull()
            Me(Me.tableqryCubeStrengh.EngSpecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDelivByNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.DelivByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDelivByNull()
            Me(Me.tableqryCubeStrengh.DelivByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSlumpSpecNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.SlumpSpecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSlumpSpecNull()
            Me(Me.tableqryCubeStrengh.SlumpSpecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSlumpMeasdNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.SlumpMeasdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSlumpMeasdNull()
            Me(Me.tableqryCubeStrengh.SlumpMeasdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTruckNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.TruckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTruckNull()
            Me(Me.tableqryCubeStrengh.TruckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateOnSiteRealNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.DateOnSiteRealColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateOnSiteRealNull()
            Me(Me.tableqryCubeStrengh.DateOnSiteRealColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateCubesWetNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.DateCubesWetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCubesWetNull()
            Me(Me.tableqryCubeStrengh.DateCubesWetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchIDNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.BatchIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchIDNull()
            Me(Me.tableqryCubeStrengh.BatchIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientRefNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.ClientRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientRefNull()
            Me(Me.tableqryCubeStrengh.ClientRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateCastNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.DateCastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateCastNull()
            Me(Me.tableqryCubeStrengh.DateCastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateDoneNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.DateDoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateDoneNull()
            Me(Me.tableqryCubeStrengh.DateDoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.DaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysNull()
            Me(Me.tableqryCubeStrengh.DaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDayMPaNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.DayMPaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDayMPaNull()
            Me(Me.tableqryCubeStrengh.DayMPaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSizeNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSizeNull()
            Me(Me.tableqryCubeStrengh.SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMassNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.MassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMassNull()
            Me(Me.tableqryCubeStrengh.MassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoadNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.LoadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoadNull()
            Me(Me.tableqryCubeStrengh.LoadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStrengthNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.StrengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStrengthNull()
            Me(Me.tableqryCubeStrengh.StrengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.Expr1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpr1Null()
            Me(Me.tableqryCubeStrengh.Expr1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPressNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.PressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPressNull()
            Me(Me.tableqryCubeStrengh.PressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScaleNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.ScaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScaleNull()
            Me(Me.tableqryCubeStrengh.ScaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCubeIXNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.CubeIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCubeIXNull()
            Me(Me.tableqryCubeStrengh.CubeIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.ClientColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientNull()
            Me(Me.tableqryCubeStrengh.ClientColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostal1Null() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.Postal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostal1Null()
            Me(Me.tableqryCubeStrengh.Postal1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostal2Null() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.Postal2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostal2Null()
            Me(Me.tableqryCubeStrengh.Postal2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostOfficeNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.PostOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostOfficeNull()
            Me(Me.tableqryCubeStrengh.PostOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostcodeNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.PostcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostcodeNull()
            Me(Me.tableqryCubeStrengh.PostcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableqryCubeStrengh.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNameNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.ContactNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNameNull()
            Me(Me.tableqryCubeStrengh.ContactNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefYourNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.RefYourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefYourNull()
            Me(Me.tableqryCubeStrengh.RefYourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefOurNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.RefOurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefOurNull()
            Me(Me.tableqryCubeStrengh.RefOurColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Printed_Null() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh._Printed_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Printed_Null()
            Me(Me.tableqryCubeStrengh._Printed_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectNoNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.ProjectNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectNoNull()
            Me(Me.tableqryCubeStrengh.ProjectNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientIXNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.ClientIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientIXNull()
            Me(Me.tableqryCubeStrengh.ClientIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateReportedNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.DateReportedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateReportedNull()
            Me(Me.tableqryCubeStrengh.DateReportedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateDueNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.DateDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateDueNull()
            Me(Me.tableqryCubeStrengh.DateDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableqryCubeStrengh.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableqryCubeStrengh.LogoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
