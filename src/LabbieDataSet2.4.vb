' Adds typed row classes to the data set for the Users and LookupMoulds tables, so callers read
' and write columns as Byte(), String, Boolean, Byte and Integer values instead of raw objects.
' Each property reaches its column through the row's typed table reference and casts the stored
' object to the property type. Every getter except MouldNo turns the InvalidCastException raised
' by a DBNull value into a StrongTypingException naming the column and table. The paired IsXNull
' and SetXNull methods test for or store DBNull, so callers must check a nullable column before
' reading it. Setters write straight through the DataRow indexer, so row state and change events
' follow normal DataRow behaviour.
Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UsersRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Exposes the Signature column as a byte array. Reading it when the column holds DBNull
        ''' throws, so callers check IsSignatureNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Signature() As Byte()
            Get
                ' The Try covers only the cast. A DBNull value fails CType to Byte() with
                ' InvalidCastException, and the Catch below turns that into the typed exception.
                Try 
                    ' Indexing the row by the DataColumn object from tableUsers avoids a lookup by
                    ' column name. The returned array is whatever object the column holds.
                    Return CType(Me(Me.tableUsers.SignatureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is passed as the inner exception, so the cause
                    ' survives. The message always says DBNull, even if the cast failed for some
                    ' other reason.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Signature' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer lets the DataRow check and convert the
                ' value against the column's DataType and mark the row as changed. Assigning
                ' Nothing is not the same as calling SetSignatureNull.
                Me(Me.tableUsers.SignatureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern as Signature, but the value is cast to String. A DBNull value in the
        ''' column therefore raises StrongTypingException, not an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SignText() As String
            Get
                Try 
                    ' CType from Object to String does not turn DBNull into an empty string here.
                    ' It throws InvalidCastException, and the Catch below handles that.
                    Return CType(Me(Me.tableUsers.SignTextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignText' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.SignTextColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the StartUp column as a String, with the same DBNull rule: call IsStartUpNull
        ''' before reading if the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartUp() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.StartUpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartUp' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.StartUpColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property name _Warn1_ stands for the column named 'Warn1?', as the error message
        ''' below shows. Reading a DBNull value throws rather than returning False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Warn1_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers._Warn1_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' Callers cannot treat a missing flag as False by catching nothing. They must
                    ' call Is_Warn1_Null or handle StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Warn1?' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing True or False replaces any DBNull. Only Set_Warn1_Null puts the column
                ' back to DBNull.
                Me(Me.tableUsers._Warn1_Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps to column 'Warn2?' and follows the same Boolean and DBNull rules as _Warn1_.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Warn2_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers._Warn2_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Warn2?' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers._Warn2_Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps to column 'AllowDel?'. A DBNull value raises StrongTypingException, so code that
        ''' gates an action on this flag must decide separately what an empty value means.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _AllowDel_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers._AllowDel_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowDel?' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers._AllowDel_Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps to column 'AllowEntry?'. It behaves like _AllowDel_, and its null state is read by
        ''' Is_AllowEntry_Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _AllowEntry_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers._AllowEntry_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowEntry?' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers._AllowEntry_Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps to column 'AllowFin?'. It has the same cast-and-wrap getter and the same
        ''' pass-through setter as the other flag properties.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _AllowFin_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers._AllowFin_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AllowFin?' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers._AllowFin_Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as Byte, so values set through this property are limited to 0 through 255. For
        ''' example, 200 is stored as is, while 256 cannot be passed without a conversion error in
        ''' the calling code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TellTale() As Byte
            Get
                Try 
                    ' CType(Object, Byte) converts the stored object. DBNull fails with
                    ' InvalidCastException, which the next lines wrap.
                    Return CType(Me(Me.tableUsers.TellTaleColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TellTale' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.TellTaleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Byte column like TellTale, with the same 0 to 255 range and the same DBNull behaviour.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetCubeRpt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableUsers.SetCubeRptColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetCubeRpt' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.SetCubeRptColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the emailCC column as a String. Empty and DBNull are different states: an empty
        ''' string reads back normally, while DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.emailCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailCC' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.emailCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same String pattern as emailCC, for the emailBCC column, and its null check is
        ''' IsemailBCCNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailBCC() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.emailBCCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailBCC' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.emailBCCColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column SenderADD. Reading it after SetSenderADDNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SenderADD() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.SenderADDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SenderADD' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.SenderADDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte column DeliReports. Its range is 0 through 255, and DBNull is tested with
        ''' IsDeliReportsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeliReports() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableUsers.DeliReportsColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeliReports' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.DeliReportsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column emailSig, read with the usual cast and wrapped DBNull failure.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailSig() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.emailSigColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailSig' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.emailSigColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column emailToFax. The setter assigns the value directly, so any length or format
        ''' limits come only from the column definition.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailToFax() As String
            Get
                Try 
                    Return CType(Me(Me.tableUsers.emailToFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailToFax' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.emailToFaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as Integer. Values above Integer.MaxValue or below Integer.MinValue cannot pass
        ''' through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartForm() As Integer
            Get
                Try 
                    ' CType(Object, Integer) unboxes or converts the stored value. DBNull fails
                    ' here and is rethrown below as StrongTypingException.
                    Return CType(Me(Me.tableUsers.StartFormColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartForm' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.StartFormColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column SignHt. It is read and written the same way as StartForm.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SignHt() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsers.SignHtColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignHt' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.SignHtColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column SignWid. It has the same pattern as SignHt, so a null check with
        ''' IsSignWidNull comes before any read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SignWid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUsers.SignWidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SignWid' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.SignWidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte column PrintedRpt, limited to 0 through 255 when written through this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintedRpt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableUsers.PrintedRptColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintedRpt' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.PrintedRptColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte column FileCopyRpt. It has the same cast, DBNull wrapping and direct setter as
        ''' PrintedRpt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FileCopyRpt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableUsers.FileCopyRptColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FileCopyRpt' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.FileCopyRptColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte column ElectronicRpt. Its null state is tested with IsElectronicRptNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ElectronicRpt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableUsers.ElectronicRptColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElectronicRpt' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.ElectronicRptColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Byte column FaxPrinter. Reading DBNull throws, so code that picks a printer from this
        ''' value must check IsFaxPrinterNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxPrinter() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableUsers.FaxPrinterColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxPrinter' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers.FaxPrinterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Maps to column 'AddCvrSheet?' and returns a Boolean. It is the last flag property, and
        ''' it uses the same throw-on-DBNull rule.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _AddCvrSheet_() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableUsers._AddCvrSheet_Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddCvrSheet?' in table 'Users' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsers._AddCvrSheet_Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataRow.IsNull returns True only when the stored value is DBNull. An empty string in
        ''' UserName returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUserNameNull() As Boolean
            Return Me.IsNull(Me.tableUsers.UserNameColumn)
        End Function
        
        ''' <summary>
        ''' Writes DBNull into UserName. A later read of that column through a typed accessor would
        ''' fail, so pair this with IsUserNameNull checks.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUserNameNull()
            ' Convert.DBNull is the DBNull singleton, the same value IsNull tests for. If the
            ' column disallows nulls, the DataRow rejects this assignment.
            Me(Me.tableUsers.UserNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Password holds DBNull. It reads the column through tableUsers, like the other
        ''' null tests.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableUsers.PasswordColumn)
        End Function
        
        ''' <summary>
        ''' Clears Password to DBNull rather than to an empty string, so IsPasswordNull afterwards
        ''' returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPasswordNull()
            Me(Me.tableUsers.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the Level column. It is the guard to call before reading that column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLevelNull() As Boolean
            Return Me.IsNull(Me.tableUsers.LevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLevelNull()
            Me(Me.tableUsers.LevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Permission. It pairs with SetPermissionNull below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPermissionNull() As Boolean
            Return Me.IsNull(Me.tableUsers.PermissionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPermissionNull()
            Me(Me.tableUsers.PermissionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the PC column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPCNull() As Boolean
            Return Me.IsNull(Me.tableUsers.PCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPCNull()
            Me(Me.tableUsers.PCColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for the column behind _Online_Column. The method name keeps the underscores of
        ''' the property-style name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Online_Null() As Boolean
            Return Me.IsNull(Me.tableUsers._Online_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Online_Null()
            Me(Me.tableUsers._Online_Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null tests for LoggedOn and LoggedOff follow the same IsNull pattern, so a row can have
        ''' either value empty independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoggedOnNull() As Boolean
            Return Me.IsNull(Me.tableUsers.LoggedOnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoggedOnNull()
            Me(Me.tableUsers.LoggedOnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLoggedOffNull() As Boolean
            Return Me.IsNull(Me.tableUsers.LoggedOffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLoggedOffNull()
            Me(Me.tableUsers.LoggedOffColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Returns True when Signature holds DBNull. This is the check that prevents
        ''' StrongTypingException from the Signature getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSignatureNull() As Boolean
            Return Me.IsNull(Me.tableUsers.SignatureColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Signature. Afterwards IsSignatureNull is True and the Signature getter
        ''' throws until a byte array is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSignatureNull()
            Me(Me.tableUsers.SignatureColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for SignText. For example, after SetSignTextNull this returns True and reading
        ''' SignText throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSignTextNull() As Boolean
            Return Me.IsNull(Me.tableUsers.SignTextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSignTextNull()
            Me(Me.tableUsers.SignTextColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for StartUp, used before the StartUp getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartUpNull() As Boolean
            Return Me.IsNull(Me.tableUsers.StartUpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartUpNull()
            Me(Me.tableUsers.StartUpColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for 'Warn1?'. Because the getter cannot return a third state, this is the only way
        ''' to tell "unset" from False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Warn1_Null() As Boolean
            Return Me.IsNull(Me.tableUsers._Warn1_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Warn1_Null()
            Me(Me.tableUsers._Warn1_Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for 'Warn2?', with the same three-state reading as Is_Warn1_Null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_Warn2_Null() As Boolean
            Return Me.IsNull(Me.tableUsers._Warn2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_Warn2_Null()
            Me(Me.tableUsers._Warn2_Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for 'AllowDel?'. The same pattern repeats for AllowEntry and AllowFin below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AllowDel_Null() As Boolean
            Return Me.IsNull(Me.tableUsers._AllowDel_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AllowDel_Null()
            Me(Me.tableUsers._AllowDel_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AllowEntry_Null() As Boolean
            Return Me.IsNull(Me.tableUsers._AllowEntry_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AllowEntry_Null()
            Me(Me.tableUsers._AllowEntry_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AllowFin_Null() As Boolean
            Return Me.IsNull(Me.tableUsers._AllowFin_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AllowFin_Null()
            Me(Me.tableUsers._AllowFin_Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for TellTale. A DBNull value is distinct from a stored 0, which reads back
        ''' normally.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTellTaleNull() As Boolean
            Return Me.IsNull(Me.tableUsers.TellTaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTellTaleNull()
            Me(Me.tableUsers.TellTaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetCubeRptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.SetCubeRptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetCubeRptNull()
            Me(Me.tableUsers.SetCubeRptColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The email column guards (CC, BCC, SenderADD, Sig, ToFax) each test their own column
        ''' independently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailCCNull() As Boolean
            Return Me.IsNull(Me.tableUsers.emailCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailCCNull()
            Me(Me.tableUsers.emailCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailBCCNull() As Boolean
            Return Me.IsNull(Me.tableUsers.emailBCCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailBCCNull()
            Me(Me.tableUsers.emailBCCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSenderADDNull() As Boolean
            Return Me.IsNull(Me.tableUsers.SenderADDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSenderADDNull()
            Me(Me.tableUsers.SenderADDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for DeliReports. A stored 0 gives False here, and only DBNull gives True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeliReportsNull() As Boolean
            Return Me.IsNull(Me.tableUsers.DeliReportsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeliReportsNull()
            Me(Me.tableUsers.DeliReportsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailSigNull() As Boolean
            Return Me.IsNull(Me.tableUsers.emailSigColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailSigNull()
            Me(Me.tableUsers.emailSigColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailToFaxNull() As Boolean
            Return Me.IsNull(Me.tableUsers.emailToFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailToFaxNull()
            Me(Me.tableUsers.emailToFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for StartForm. Check it before reading the Integer property, because DBNull cannot
        ''' become an Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartFormNull() As Boolean
            Return Me.IsNull(Me.tableUsers.StartFormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartFormNull()
            Me(Me.tableUsers.StartFormColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guards for SignHt and SignWid are separate, so one can be DBNull while the other holds a
        ''' number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSignHtNull() As Boolean
            Return Me.IsNull(Me.tableUsers.SignHtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSignHtNull()
            Me(Me.tableUsers.SignHtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSignWidNull() As Boolean
            Return Me.IsNull(Me.tableUsers.SignWidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSignWidNull()
            Me(Me.tableUsers.SignWidColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The report Byte columns (PrintedRpt, FileCopyRpt, ElectronicRpt) each have their own
        ''' null test and null setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintedRptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.PrintedRptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintedRptNull()
            Me(Me.tableUsers.PrintedRptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFileCopyRptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.FileCopyRptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFileCopyRptNull()
            Me(Me.tableUsers.FileCopyRptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElectronicRptNull() As Boolean
            Return Me.IsNull(Me.tableUsers.ElectronicRptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElectronicRptNull()
            Me(Me.tableUsers.ElectronicRptColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for FaxPrinter, used before reading the FaxPrinter Byte.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxPrinterNull() As Boolean
            Return Me.IsNull(Me.tableUsers.FaxPrinterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxPrinterNull()
            Me(Me.tableUsers.FaxPrinterColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for 'AddCvrSheet?'. It returns True only for DBNull, not for False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AddCvrSheet_Null() As Boolean
            Return Me.IsNull(Me.tableUsers._AddCvrSheet_Column)
        End Function
        
        ''' <summary>
        ''' Resets 'AddCvrSheet?' to DBNull, so the flag is neither True nor False until it is set
        ''' again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AddCvrSheet_Null()
            Me(Me.tableUsers._AddCvrSheet_Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class LookupMouldsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Friend limits construction to this assembly, where the DataTable machinery supplies the
        ''' DataRowBuilder when it builds new rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor binds the row to its table, which must happen before Me.Table
            ' can be read on the next line.
            MyBase.New(rb)
            ' Caches the table as LookupMouldsDataTable so the properties can reach typed column
            ' objects. If the row's table is another type, this cast throws InvalidCastException.
            Me.tableLookupMoulds = CType(Me.Table,LookupMouldsDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other getters here, MouldNo has no Try, so a DBNull value escapes as a plain
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MouldNo() As String
            Get
                ' Direct cast of the stored object to String. Callers reading MouldNo must be
                ' ready for InvalidCastException if the column can hold DBNull.
                Return CType(Me(Me.tableLookupMoulds.MouldNoColumn),String)
            End Get
            Set
                ' Writes MouldNo through the DataRow indexer, which checks the value against the
                ' column's constraints.
                Me(Me.tableLookupMoulds.MouldNoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column Mass. It wraps a DBNull cast failure in StrongTypingException, as
        ''' UsersRow does.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLookupMoulds.MassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    ' The message names column 'Mass' and table 'LookupMoulds', which tells apart
                    ' failures from this class and from UsersRow.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mass' in table 'LookupMoulds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLookupMoulds.MassColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column Volume, with the same cast-and-wrap getter as Mass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Volume() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLookupMoulds.VolumeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Volume' in table 'LookupMoulds' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the Integer straight into the Volume column. No range check happens
                ' beyond what the Integer type and the column allow.
                Me(Me.tableLookupMoulds.VolumeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
