Option Strict Off
Option Explicit On

Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SetupRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Key1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Key1' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Key1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Key2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Key2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Key2' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Key2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Archived() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSetup.ArchivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Archived' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.ArchivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.JobRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobRef' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.JobRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JobResetEvery() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.JobResetEveryColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobResetEvery' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.JobResetEveryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeRefs() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.TypeRefsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeRefs' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.TypeRefsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CoID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSetup.CoIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CoID' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.CoIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsphaltRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.AsphaltRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsphaltRef' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.AsphaltRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AsphaltReset() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableSetup.AsphaltResetColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AsphaltReset' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.AsphaltResetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemarksSoil() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.RemarksSoilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemarksSoil' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.RemarksSoilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemarksAsphalt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.RemarksAsphaltColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemarksAsphalt' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.RemarksAsphaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NewDB() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.NewDBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NewDB' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.NewDBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Licence1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Licence1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Licence1' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Licence1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Licence2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Licence2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Licence2' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Licence2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Licence3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Licence3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Licence3' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Licence3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Licence4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Licence4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Licence4' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Licence4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Licence5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSetup.Licence5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Licence5' in table 'Setup' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSetup.Licence5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNull() As Boolean
            Return Me.IsNull(Me.tableSetup.ContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNull()
            Me(Me.tableSetup.ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysical1Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Physical1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysical1Null()
            Me(Me.tableSetup.Physical1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysical2Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Physical2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysical2Null()
            Me(Me.tableSetup.Physical2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysical3Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Physical3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysical3Null()
            Me(Me.tableSetup.Physical3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicalCityNull() As Boolean
            Return Me.IsNull(Me.tableSetup.PhysicalCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicalCityNull()
            Me(Me.tableSetup.PhysicalCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostal1Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Postal1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostal1Null()
            Me(Me.tableSetup.Postal1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostal2Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Postal2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostal2Null()
            Me(Me.tableSetup.Postal2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostal3Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Postal3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostal3Null()
            Me(Me.tableSetup.Postal3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostOfficeNull() As Boolean
            Return Me.IsNull(Me.tableSetup.PostOfficeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostOfficeNull()
            Me(Me.tableSetup.PostOfficeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostcodeNull() As Boolean
            Return Me.IsNull(Me.tableSetup.PostcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostcodeNull()
            Me(Me.tableSetup.PostcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelNull() As Boolean
            Return Me.IsNull(Me.tableSetup.TelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelNull()
            Me(Me.tableSetup.TelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableSetup.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableSetup.FaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableSetup.EmailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailNull()
            Me(Me.tableSetup.EmailColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVATNoNull() As Boolean
            Return Me.IsNull(Me.tableSetup.VATNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVATNoNull()
            Me(Me.tableSetup.VATNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVATRateNull() As Boolean
            Return Me.IsNull(Me.tableSetup.VATRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVATRateNull()
            Me(Me.tableSetup.VATRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentNoteNull() As Boolean
            Return Me.IsNull(Me.tableSetup.PaymentNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentNoteNull()
            Me(Me.tableSetup.PaymentNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOurBankNull() As Boolean
            Return Me.IsNull(Me.tableSetup.OurBankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOurBankNull()
            Me(Me.tableSetup.OurBankColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceNoteNull() As Boolean
            Return Me.IsNull(Me.tableSetup.InvoiceNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceNoteNull()
            Me(Me.tableSetup.InvoiceNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeadNoteNull() As Boolean
            Return Me.IsNull(Me.tableSetup.HeadNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeadNoteNull()
            Me(Me.tableSetup.HeadNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFootNoteNull() As Boolean
            Return Me.IsNull(Me.tableSetup.FootNoteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFootNoteNull()
            Me(Me.tableSetup.FootNoteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableSetup.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableSetup.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoPlaceNull() As Boolean
            Return Me.IsNull(Me.tableSetup.LogoPlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoPlaceNull()
            Me(Me.tableSetup.LogoPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Logo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1Null()
            Me(Me.tableSetup.Logo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo1PlaceNull() As Boolean
            Return Me.IsNull(Me.tableSetup.Logo1PlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo1PlaceNull()
            Me(Me.tableSetup.Logo1PlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo2Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Logo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo2Null()
            Me(Me.tableSetup.Logo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogo2PlaceNull() As Boolean
            Return Me.IsNull(Me.tableSetup.Logo2PlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogo2PlaceNull()
            Me(Me.tableSetup.Logo2PlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFont1Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Font1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFont1Null()
            Me(Me.tableSetup.Font1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFont2Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Font2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFont2Null()
            Me(Me.tableSetup.Font2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFont3Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Font3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFont3Null()
            Me(Me.tableSetup.Font3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDBVersionNull() As Boolean
            Return Me.IsNull(Me.tableSetup.DBVersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDBVersionNull()
            Me(Me.tableSetup.DBVersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientRefNoOfLettersNull() As Boolean
            Return Me.IsNull(Me.tableSetup.ClientRefNoOfLettersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientRefNoOfLettersNull()
            Me(Me.tableSetup.ClientRefNoOfLettersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClientRefNoOfNumbersNull() As Boolean
            Return Me.IsNull(Me.tableSetup.ClientRefNoOfNumbersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClientRefNoOfNumbersNull()
            Me(Me.tableSetup.ClientRefNoOfNumbersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjectRefNull() As Boolean
            Return Me.IsNull(Me.tableSetup.ProjectRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjectRefNull()
            Me(Me.tableSetup.ProjectRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatchRefNull() As Boolean
            Return Me.IsNull(Me.tableSetup.BatchRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatchRefNull()
            Me(Me.tableSetup.BatchRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCubeRefNull() As Boolean
            Return Me.IsNull(Me.tableSetup.CubeRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCubeRefNull()
            Me(Me.tableSetup.CubeRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleRefNull() As Boolean
            Return Me.IsNull(Me.tableSetup.SampleRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleRefNull()
            Me(Me.tableSetup.SampleRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProjResetEveryNull() As Boolean
            Return Me.IsNull(Me.tableSetup.ProjResetEveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProjResetEveryNull()
            Me(Me.tableSetup.ProjResetEveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBatResetEveryNull() As Boolean
            Return Me.IsNull(Me.tableSetup.BatResetEveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBatResetEveryNull()
            Me(Me.tableSetup.BatResetEveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCubeResetEveryNull() As Boolean
            Return Me.IsNull(Me.tableSetup.CubeResetEveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCubeResetEveryNull()
            Me(Me.tableSetup.CubeResetEveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSampleResetEveryNull() As Boolean
            Return Me.IsNull(Me.tableSetup.SampleResetEveryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSampleResetEveryNull()
            Me(Me.tableSetup.SampleResetEveryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsServerAddNull() As Boolean
            Return Me.IsNull(Me.tableSetup.ServerAddColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetServerAddNull()
            Me(Me.tableSetup.ServerAddColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemarksCubesNull() As Boolean
            Return Me.IsNull(Me.tableSetup.RemarksCubesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemarksCubesNull()
            Me(Me.tableSetup.RemarksCubesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHtHeaderNull() As Boolean
            Return Me.IsNull(Me.tableSetup.HtHeaderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHtHeaderNull()
            Me(Me.tableSetup.HtHeaderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHtFooterNull() As Boolean
            Return Me.IsNull(Me.tableSetup.HtFooterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHtFooterNull()
            Me(Me.tableSetup.HtFooterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetCubeRptNull() As Boolean
            Return Me.IsNull(Me.tableSetup.SetCubeRptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetCubeRptNull()
            Me(Me.tableSetup.SetCubeRptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPathNull() As Boolean
            Return Me.IsNull(Me.tableSetup.PathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPathNull()
            Me(Me.tableSetup.PathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKey1Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Key1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKey1Null()
            Me(Me.tableSetup.Key1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKey2Null() As Boolean
            Return Me.IsNull(Me.tableSetup.Key2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKey2Null()
            Me(Me.tableSetup.Key2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArchivedNull() As Boolean
            Return Me.IsNull(Me.tableSetup.ArchivedColumn)
        End Function
        
    End Class
    
End Class
