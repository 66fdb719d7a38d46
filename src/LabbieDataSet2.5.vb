Partial Public Class LabbieDataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AsphaltTestsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat these accessors as external code. Stepping
        ''' passes over them, and a StrongTypingException appears to come from the caller's line
        ''' rather than from inside the getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassDry4() As Single
            Get
                ' Reading an unset field does not give 0. The stored DBNull fails this cast and
                ' the catch below reports it by column name. Callers must either check for null
                ' first or catch StrongTypingException; a handler for InvalidCastException alone
                ' will never see it.
                Try 
                    ' The indexer returns Object, so CType unboxes it here. Calling DataRow.IsNull
                    ' on MassDry4Column first lets a caller skip this read and never reach the
                    ' exception path.
                    Return CType(Me(Me.tableAsphaltTests.MassDry4Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is kept as the inner exception. Its
                    ' conversion detail stays available behind the message that names the field.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassDry4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the row indexer, so the table's ColumnChanging and
                ' ColumnChanged events fire, and an unchanged row becomes Modified. Single has no
                ' null value, so this setter can never put the field back to DBNull.
                Me(Me.tableAsphaltTests.MassDry4Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MassDry5 follows the MassDry4 shape exactly: a guarded cast on read and a plain indexer
        ''' write. Every property in this class repeats that shape, so a change to the pattern has
        ''' to be made in each one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassDry5() As Single
            Get
                Try 
                    ' Only InvalidCastException is translated here. If the row has been deleted,
                    ' the indexer throws DeletedRowInaccessibleException instead, and that passes
                    ' through unchanged without the named-field message.
                    Return CType(Me(Me.tableAsphaltTests.MassDry5Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' The column and table names in this message are plain text. Renaming the
                    ' column leaves the old name in the error unless this literal is changed with
                    ' it.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassDry5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside a BeginEdit block this write goes to the row's proposed version, and the
                ' getter returns it at once. The current version changes only when EndEdit runs,
                ' and CancelEdit discards the write.
                Me(Me.tableAsphaltTests.MassDry5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each numbered property reads and writes exactly one column. No getter or setter here
        ''' looks at another field, so a dry, wet and submerged mass with the same index are related
        ''' only by the code that uses them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassDry6() As Single
            Get
                Try 
                    ' Single keeps about seven significant digits. A mass entered as 1234.5678 is
                    ' held as roughly 1234.56775, so sums or differences of masses carry rounding
                    ' at that level.
                    Return CType(Me(Me.tableAsphaltTests.MassDry6Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException. A handler for
                    ' DataException therefore catches this as well as other data-layer errors such
                    ' as the deleted-row case.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassDry6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' No range check runs before the write. A negative mass, NaN or infinity is stored
                ' as given unless the column itself or a ColumnChanging handler rejects it.
                Me(Me.tableAsphaltTests.MassDry6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wet masses follow the same rule as the dry masses: reading an unset value throws
        ''' StrongTypingException naming the column, and writing always stores a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet1() As Single
            Get
                ' The Try covers only the read. The setter has no handler, so any exception raised
                ' by a write reaches the caller unchanged.
                Try 
                    ' The returned Single is a value-type copy, so changing it does not touch the
                    ' row. The only way back into the field is through the setter.
                    Return CType(Me(Me.tableAsphaltTests.MassWet1Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' The inner exception passed here is the failed conversion itself. Its stack
                    ' trace points at the cast, while this new exception's trace starts in the
                    ' getter.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Outside an explicit edit, one assignment here runs an implicit begin and end of
                ' edit. So RowChanging and RowChanged fire for this single field as well as the
                ' column events.
                Me(Me.tableAsphaltTests.MassWet1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MassWet2 touches only MassWet2Column. An unset wet mass therefore surfaces with its own
        ''' column name in the message, not that of a neighbouring mass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet2() As Single
            Get
                ' Without this Try the caller would get a bare InvalidCastException about DBNull
                ' and Single, with nothing to say which of the many fields was empty.
                Try 
                    ' The indexer returns the row's default version. That is the proposed value
                    ' during an edit and the current value otherwise, never the original value
                    ' held before changes were accepted.
                    Return CType(Me(Me.tableAsphaltTests.MassWet2Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' The catch neither logs nor swallows; it always rethrows. A read therefore
                    ' either yields a number or throws.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Single is boxed to Object on its way into the indexer. The row stores that
                ' boxed value until the next write or a reject of changes.
                Me(Me.tableAsphaltTests.MassWet2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet3() As Single
            Get
                ' Exceptions other than InvalidCastException pass through this Try unchanged. For
                ' example, an ArgumentException from the indexer when the column does not belong
                ' to this row's table is not translated.
                Try 
                    ' Each read repeats the indexer lookup and the conversion; nothing is cached.
                    ' A read made right after a write therefore always sees the newly stored
                    ' value.
                    Return CType(Me(Me.tableAsphaltTests.MassWet3Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException carries the column name only in its Message text. Code
                    ' that needs to know which field failed must check IsNull on each column
                    ' before reading, rather than inspect the exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' After this write the field holds a number until it is set back to DBNull through
                ' the indexer or the row's changes are rejected.
                Me(Me.tableAsphaltTests.MassWet3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet4() As Single
            Get
                Try 
                    ' A wet mass written as 1250.3 is held as about 1250.30005 in Single.
                    ' Formatting to a fixed number of decimals hides the difference; comparing raw
                    ' values or their full string form does not.
                    Return CType(Me(Me.tableAsphaltTests.MassWet4Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' The variable e is only handed on as the inner exception; nothing here
                    ' inspects its message or type.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because value is typed Single, a Double argument under Option Strict Off is
                ' narrowed silently at the call site, before this line runs.
                Me(Me.tableAsphaltTests.MassWet4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassWet5Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' The message literal differs from its neighbours only in the column name. The
                    ' text is a constant, so changing its wording or language means editing each
                    ' literal.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassWet5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassWet6() As Single
            Get
                Try 
                    ' Single stores whole numbers exactly only up to 16777216. A mass written as
                    ' 16777217 comes back from this getter as 16777216.
                    Return CType(Me(Me.tableAsphaltTests.MassWet6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassWet6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' A write here leaves every other mass on the row as it was. Related values kept
                ' elsewhere are not refreshed by this setter.
                Me(Me.tableAsphaltTests.MassWet6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Submerged masses share the dry and wet mass pattern: Single storage, and an error that
        ''' names the field when it was never set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassSubm1() As Single
            Get
                ' Because every mass getter fails the same way, a helper that reads all eighteen
                ' masses can handle any missing one with a single catch of StrongTypingException.
                Try 
                    ' Single can hold NaN. If NaN was ever written, this read returns it without
                    ' error, and arithmetic on it gives NaN rather than an exception.
                    Return CType(Me(Me.tableAsphaltTests.MassSubm1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassSubm1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing zero is not the same as leaving the field empty. Afterwards IsNull on
                ' MassSubm1Column is False and the getter returns 0 without throwing.
                Me(Me.tableAsphaltTests.MassSubm1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassSubm2() As Single
            Get
                Try 
                    ' If two masses read here happen to be equal, their difference is 0. Dividing
                    ' by that gives Infinity or NaN, not DivideByZeroException, because
                    ' floating-point division in .NET does not throw.
                    Return CType(Me(Me.tableAsphaltTests.MassSubm2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassSubm2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter performs no conversion of its own; the value is already a Single when
                ' it reaches the indexer.
                Me(Me.tableAsphaltTests.MassSubm2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassSubm3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassSubm3Column),Single)
                Catch e As Global.System.InvalidCastException
                    ' The outer message is always this fixed English text. The inner exception's
                    ' message comes from the runtime's resources and may appear in the user's
                    ' language.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassSubm3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassSubm3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassSubm4() As Single
            Get
                Try 
                    ' A Single widened to Double keeps its binary error rather than rounding it
                    ' away. For example, 0.1F becomes 0.100000001490116 as a Double.
                    Return CType(Me(Me.tableAsphaltTests.MassSubm4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassSubm4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.MassSubm4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassSubm5() As Single
            Get
                Try 
                    ' Comparing a value read here with a literal such as 1250.3 widens the Single
                    ' to Double first. The test is False even when 1250.3 was the value written,
                    ' because 1250.3F widens to 1250.300048828125.
                    Return CType(Me(Me.tableAsphaltTests.MassSubm5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassSubm5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' DataSet objects support concurrent reads, but writes through this setter are not
                ' synchronized. Code that writes from more than one thread must serialize access
                ' to the row itself.
                Me(Me.tableAsphaltTests.MassSubm5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MassSubm6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.MassSubm6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MassSubm6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter returns nothing and reports no change. Callers that need to react to
                ' a new submerged mass should subscribe to the table's column events.
                Me(Me.tableAsphaltTests.MassSubm6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BRD is one Single column, not part of a numbered set. Its getter and setter touch only
        ''' BRDColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BRD() As Single
            Get
                Try 
                    ' BRD is read with the same cast and catch as the masses. An unset BRD throws
                    ' rather than reading as zero, so code that derives values from it must test
                    ' for DBNull first.
                    Return CType(Me(Me.tableAsphaltTests.BRDColumn),Single)
                Catch e As Global.System.InvalidCastException
                    ' A handler that shows only the outer Message tells the user which field is
                    ' empty. The conversion detail is still available through InnerException.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BRD' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing BRD changes no other field. Values that callers computed from the old
                ' BRD are not recomputed here.
                Me(Me.tableAsphaltTests.BRDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TesterMarsh is the one String property in this class. It keeps the same guarded read, so
        ''' an empty tester field surfaces as StrongTypingException, the same as the numbers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TesterMarsh() As String
            Get
                Try 
                    ' CType to String throws InvalidCastException on DBNull just as the numeric
                    ' casts do, so a tester that was never filled in fails here. An empty string
                    ' is a stored value, not DBNull, and is returned without error.
                    Return CType(Me(Me.tableAsphaltTests.TesterMarshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TesterMarsh' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' The string is stored as given, with no trimming or case change. Leading or
                ' trailing spaces therefore become part of the stored tester value and of any
                ' later equality test.
                Me(Me.tableAsphaltTests.TesterMarshColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Group1 through Group6 are Byte columns. The DBNull rule is the same as for the Single
        ''' fields, and only the value range differs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group1() As Byte
            Get
                Try 
                    ' The property type limits a group number to 0 through 255. A negative group
                    ' cannot come back from this getter.
                    Return CType(Me(Me.tableAsphaltTests.Group1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    ' This catch handles the Byte groups exactly as the Single fields are handled.
                    ' Code reading groups and masses together needs only the one exception type.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because value is a Byte, 256 or -1 cannot reach the row through this setter.
                ' Converting such a number to Byte fails in the caller before the row is touched.
                Me(Me.tableAsphaltTests.Group1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group2() As Byte
            Get
                Try 
                    ' In VB, Byte plus Byte gives a Byte. With the default integer overflow
                    ' checks, adding two groups read as 200 and 100 raises OverflowException
                    ' because 300 does not fit, so widen to Integer before adding.
                    Return CType(Me(Me.tableAsphaltTests.Group2Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' A group value of 0 is an ordinary stored Byte, not a marker for a missing value.
                ' Only DBNull makes the getter throw.
                Me(Me.tableAsphaltTests.Group2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group3() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Group3Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Under Option Strict On, an Integer must be converted with CByte before it can be
                ' assigned here. CByte on 300 throws OverflowException at the call site, so the
                ' row keeps its old value.
                Me(Me.tableAsphaltTests.Group3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group4() As Byte
            Get
                Try 
                    ' Group values are whole numbers, so equality tests on them are exact, unlike
                    ' tests on the Single fields of this row.
                    Return CType(Me(Me.tableAsphaltTests.Group4Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Group4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group5() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Group5Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Group5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Group6() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Group6Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Group6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each group setter writes only its own column, so setting Group6 leaves Group1 to
                ' Group5 unchanged.
                Me(Me.tableAsphaltTests.Group6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Heights use the same Single storage and DBNull handling as the masses. An unset height
        ''' throws on read instead of giving 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height1() As Single
            Get
                ' A height of 63.5 is exact in Single because it is a sum of powers of two. A
                ' height of 63.4 is held as about 63.3999992.
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Height1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Height1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height2() As Single
            Get
                Try 
                    ' Heights have no lower bound here. A height of 0 is stored and read back as
                    ' 0, so any division by a height must be guarded by the caller.
                    Return CType(Me(Me.tableAsphaltTests.Height2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Height2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height3() As Single
            Get
                Try 
                    ' Reading a height inside a data-binding or grid event can raise
                    ' StrongTypingException when the field is empty, so such handlers need the
                    ' same IsNull test.
                    Return CType(Me(Me.tableAsphaltTests.Height3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Height3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height4() As Single
            Get
                Try 
                    ' Since an unset height throws, code that averages Height1 to Height6 cannot
                    ' loop over the getters when some are blank. It must test IsNull on each
                    ' column first.
                    Return CType(Me(Me.tableAsphaltTests.Height4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Height4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Height5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' The height setters write the boxed Single directly. The column receives the same
                ' Single bits the caller passed, with no rounding to a fixed number of decimals.
                Me(Me.tableAsphaltTests.Height5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Height6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Height6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Corr1 to Corr6 are read and written exactly like the heights. Nothing in these
        ''' properties applies a factor to any other field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corr1() As Single
            Get
                Try 
                    ' Correction factors are held as Single, so a decimal factor is often not
                    ' exact. For example, 0.1 is stored as about 0.100000001. Comparisons of
                    ' stored factors need a tolerance rather than an equals test.
                    Return CType(Me(Me.tableAsphaltTests.Corr1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Corr1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Factors such as 1 or 0.5 are exact in Single. A factor such as 0.96 is stored as
                ' about 0.959999979.
                Me(Me.tableAsphaltTests.Corr1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corr2() As Single
            Get
                Try 
                    ' In VB, multiplying two Single values, such as a factor and a height, gives a
                    ' Single result. The product also carries only about seven significant digits.
                    Return CType(Me(Me.tableAsphaltTests.Corr2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Corr2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Corr2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corr3() As Single
            Get
                Try 
                    ' An unset factor throws rather than reading as 1. Code that treats a missing
                    ' factor as no correction has to check IsNull and supply 1 itself.
                    Return CType(Me(Me.tableAsphaltTests.Corr3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Corr3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Corr3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corr4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Corr4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Corr4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Corr4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corr5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Corr5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Corr5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.Corr5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corr6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.Corr6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Corr6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each Corr setter changes only its own column. Updating one factor leaves the
                ' other factors, and any results already computed from them, unchanged.
                Me(Me.tableAsphaltTests.Corr6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Dial readings are Single values with the same read rule: a missing reading raises
        ''' StrongTypingException naming its column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDial1() As Single
            Get
                ' Dial readings get no sign or range check. A negative reading written here reads
                ' back unchanged.
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SDial1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDial1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SDial1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDial2() As Single
            Get
                Try 
                    ' The getter does not round the stored reading. It returns the exact Single
                    ' that was last written or loaded.
                    Return CType(Me(Me.tableAsphaltTests.SDial2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDial2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SDial2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDial3() As Single
            Get
                Try 
                    ' Because the getter returns the default version, a reading edited inside
                    ' BeginEdit shows here before EndEdit, while code reading the current version
                    ' still sees the old value.
                    Return CType(Me(Me.tableAsphaltTests.SDial3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDial3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SDial3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDial4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SDial4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDial4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Like every setter in this class, this one gives no return value and runs no
                ' check of its own. Validation belongs in the table's ColumnChanging handler.
                Me(Me.tableAsphaltTests.SDial4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDial5() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.SDial5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDial5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SDial5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SDial6() As Single
            Get
                Try 
                    ' Reading SDial6 when only SDial1 to SDial5 were entered throws at this line.
                    ' A loop over all six dial readings stops at the first empty one unless it
                    ' checks IsNull.
                    Return CType(Me(Me.tableAsphaltTests.SDial6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SDial6' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.SDial6Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Loads follow the Single pattern. Reading a load that was never entered throws with the
        ''' column name rather than returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadKN1() As Single
            Get
                Try 
                    ' A load read here is a Single. Any multiplication by a Double constant in VB
                    ' promotes the result to Double but keeps the Single's original rounding.
                    Return CType(Me(Me.tableAsphaltTests.LoadKN1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadKN1' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Single is narrower than Double. Under Option Strict On, a Double load value must
                ' be converted with CSng before it can be assigned here, and any digits beyond
                ' Single precision are lost.
                Me(Me.tableAsphaltTests.LoadKN1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadKN2() As Single
            Get
                Try 
                    ' Single's largest finite value is about 3.4E38, so a load's size never
                    ' overflows here. Only digits beyond about seven are lost.
                    Return CType(Me(Me.tableAsphaltTests.LoadKN2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadKN2' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.LoadKN2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadKN3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.LoadKN3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadKN3' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning an Integer load such as 25 widens to Single exactly, since every whole
                ' number up to 16777216 can be represented.
                Me(Me.tableAsphaltTests.LoadKN3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadKN4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableAsphaltTests.LoadKN4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadKN4' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAsphaltTests.LoadKN4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LoadKN5() As Single
            Get
                Try 
                    ' Reading LoadKN5 while another part of the program writes it is not
                    ' coordinated here. The value returned is whichever write completed last.
                    Return CType(Me(Me.tableAsphaltTests.LoadKN5Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LoadKN5' in table 'AsphaltTests' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each assignment to a load fires its own ColumnChanging and ColumnChanged events.
                ' Wrapping several writes in BeginEdit and EndEdit gives one row change notice
                ' instead of one per field.
                Me(Me.tableAsphaltTests.LoadKN5Column) = value
            End Set
        End Property
        
    End Class
    
End Class
