' Typed row classes nested in the DorvoNix DataSet, giving named, typed access to four tables:
' modelFamily, modelFamilyHist, modelHierarchy and modelHierarchyHist. A row reads and writes each
' cell through the DataRow indexer, using the DataColumn objects of its owning typed table, which
' the Friend constructors cache once. Most getters cast the stored object to the property type and
' turn the InvalidCastException raised by a DBNull cell into a StrongTypingException, so callers
' test the matching Is...Null function before reading a nullable column. Set...Null stores DBNull,
' after which the matching Is...Null returns True until a real value is written. Option Strict Off
' lets the CType casts and the assignments in the setters convert values implicitly at run time.
Option Strict Off
Option Explicit On

Partial Public Class DorvoNix
    Inherits Global.System.Data.DataSet
    
    Partial Public Class modelFamilyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Reads and writes the lastupdatedby cell through the row's tablemodelFamily reference, so
        ''' the column is addressed by its DataColumn object rather than by a name lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lastupdatedby() As String
            Get
                Try 
                    ' A cell holding a string such as "abc" comes back unchanged, while a cell
                    ' holding DBNull cannot be converted to String and raises InvalidCastException
                    ' here.
                    Return CType(Me(Me.tablemodelFamily.lastupdatedbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Rewrapping keeps the cast error as the inner exception and names both the
                    ' column and the table in the message, so a null cell can be told apart from
                    ' other failures; calling IslastupdatedbyNull first avoids the exception
                    ' altogether.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastupdatedby' in table 'modelFamily' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the DataRow indexer raises the table's column-changing and
                ' column-changed events and records the new value in the row's versions: while
                ' BeginEdit is active it becomes the proposed value, otherwise the current one.
                Me(Me.tablemodelFamily.lastupdatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescriptionNull() As Boolean
            ' DataRow.IsNull is True only when the cell holds DBNull; an empty string is a real
            ' value and gives False.
            Return Me.IsNull(Me.tablemodelFamily.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescriptionNull()
            ' Convert.DBNull is the DBNull.Value singleton, so after this call IsdescriptionNull
            ' returns True until another value is assigned.
            Me(Me.tablemodelFamily.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactiveNull() As Boolean
            ' Reports whether the active cell holds DBNull, which is the check to make before
            ' reading the cell as a typed value.
            Return Me.IsNull(Me.tablemodelFamily.activeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactiveNull()
            ' Clears active by storing DBNull, so a later typed read of that cell fails until a
            ' value is set again.
            Me(Me.tablemodelFamily.activeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslastupdateNull() As Boolean
            ' True when lastupdate holds DBNull, meaning no date has been recorded for this row.
            Return Me.IsNull(Me.tablemodelFamily.lastupdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlastupdateNull()
            ' Storing DBNull here goes through the same indexer as the typed setters, so it raises
            ' the same column-change events and row-version bookkeeping.
            Me(Me.tablemodelFamily.lastupdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslastupdatedbyNull() As Boolean
            ' Guard for the lastupdatedby getter above, which throws StrongTypingException
            ' whenever this returns True.
            Return Me.IsNull(Me.tablemodelFamily.lastupdatedbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlastupdatedbyNull()
            ' After this call the lastupdatedby getter throws until a string is written back
            ' through the property setter.
            Me(Me.tablemodelFamily.lastupdatedbyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class modelFamilyHistRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed handle to the owning modelFamilyHistDataTable, assigned once in the constructor;
        ''' every accessor below takes its DataColumn from it, so the row only works inside that
        ''' table type.
        ''' </summary>
        Private tablemodelFamilyHist As modelFamilyHistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' MyBase.New has to run first because it binds the row to its table; the cast then
            ' raises InvalidCastException if that table is not a modelFamilyHistDataTable.
            Me.tablemodelFamilyHist = CType(Me.Table,modelFamilyHistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lineNum() As Long
            Get
                ' Unlike the other getters there is no Try here, so a DBNull in lineNum surfaces
                ' as a bare InvalidCastException rather than a StrongTypingException; a stored 42
                ' is returned as 42.
                Return CType(Me(Me.tablemodelFamilyHist.lineNumColumn),Long)
            End Get
            Set
                ' A Long is written as is; with Option Strict Off, assignments through the indexer
                ' also accept values that convert at run time.
                Me(Me.tablemodelFamilyHist.lineNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property modelFamily() As String
            Get
                Try 
                    ' A DBNull cell fails the String conversion and lands in the Catch below; any
                    ' stored text is returned as it is.
                    Return CType(Me(Me.tablemodelFamilyHist.modelFamilyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Callers avoid this exception by testing IsmodelFamilyNull before reading the
                    ' property.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'modelFamily' in table 'modelFamilyHist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelFamilyHist.modelFamilyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property description() As String
            Get
                Try 
                    ' Same pattern as modelFamily: a null description raises InvalidCastException,
                    ' which is rewrapped below with the column and table names.
                    Return CType(Me(Me.tablemodelFamilyHist.descriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'description' in table 'modelFamilyHist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelFamilyHist.descriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property active() As Integer
            Get
                Try 
                    ' A boxed Integer such as 1 unboxes directly; if the cell ever held a wider
                    ' number outside the Integer range, the run-time conversion would raise
                    ' OverflowException, which this Catch does not wrap.
                    Return CType(Me(Me.tablemodelFamilyHist.activeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'active' in table 'modelFamilyHist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Accepts any Integer; nothing in this row limits active to particular values.
                Me(Me.tablemodelFamilyHist.activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status() As String
            Get
                Try 
                    ' A DBNull status fails the cast and is reported below as a
                    ' StrongTypingException naming status and modelFamilyHist.
                    Return CType(Me(Me.tablemodelFamilyHist.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'modelFamilyHist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelFamilyHist.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lastupdate() As Date
            Get
                Try 
                    ' The stored object is cast to Date; DBNull raises InvalidCastException, and
                    ' the Catch rewraps it with the column and table named.
                    Return CType(Me(Me.tablemodelFamilyHist.lastupdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastupdate' in table 'modelFamilyHist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the given Date as is; a cell that has never been set holds DBNull until a
                ' value arrives here.
                Me(Me.tablemodelFamilyHist.lastupdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lastupdatedby() As String
            Get
                Try 
                    ' Returns the recorded lastupdatedby text; on DBNull the cast fails and the
                    ' Catch rethrows it as a StrongTypingException.
                    Return CType(Me(Me.tablemodelFamilyHist.lastupdatedbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastupdatedby' in table 'modelFamilyHist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing here replaces any DBNull, so IslastupdatedbyNull returns False
                ' afterwards.
                Me(Me.tablemodelFamilyHist.lastupdatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmodelFamilyNull() As Boolean
            ' Lets callers branch on a missing modelFamily instead of catching the
            ' StrongTypingException from the getter.
            Return Me.IsNull(Me.tablemodelFamilyHist.modelFamilyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmodelFamilyNull()
            ' Stores DBNull; the modelFamily getter then throws until the setter writes a string.
            Me(Me.tablemodelFamilyHist.modelFamilyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescriptionNull() As Boolean
            ' True only for DBNull, the one case in which the description getter throws a
            ' StrongTypingException.
            Return Me.IsNull(Me.tablemodelFamilyHist.descriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescriptionNull()
            ' Clears description to DBNull through the indexer, which counts as a change in the
            ' row's versions.
            Me(Me.tablemodelFamilyHist.descriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactiveNull() As Boolean
            ' Reading active while this returns True throws, because DBNull cannot become an
            ' Integer.
            Return Me.IsNull(Me.tablemodelFamilyHist.activeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactiveNull()
            ' Stores DBNull in active; 0 is a separate, non-null value and would make IsactiveNull
            ' return False.
            Me(Me.tablemodelFamilyHist.activeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsstatusNull() As Boolean
            ' Guard for the status getter, which fails on DBNull.
            Return Me.IsNull(Me.tablemodelFamilyHist.statusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetstatusNull()
            ' Sets status to DBNull so IsstatusNull reports True.
            Me(Me.tablemodelFamilyHist.statusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslastupdateNull() As Boolean
            ' True when no lastupdate date is stored for this history row.
            Return Me.IsNull(Me.tablemodelFamilyHist.lastupdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlastupdateNull()
            ' Clears lastupdate to DBNull; reading the Date property afterwards throws a
            ' StrongTypingException.
            Me(Me.tablemodelFamilyHist.lastupdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslastupdatedbyNull() As Boolean
            ' Test before reading lastupdatedby, whose getter rethrows a DBNull cast failure as a
            ' StrongTypingException.
            Return Me.IsNull(Me.tablemodelFamilyHist.lastupdatedbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlastupdatedbyNull()
            ' Stores DBNull in lastupdatedby through the same indexer the setter uses.
            Me(Me.tablemodelFamilyHist.lastupdatedbyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class modelHierarchyRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning modelHierarchyDataTable, filled in by the constructor and
        ''' used by every accessor to reach its column.
        ''' </summary>
        Private tablemodelHierarchy As modelHierarchyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The row is already attached to its table once MyBase.New returns, so the cast can
            ' read Me.Table; it fails if the builder belongs to another table type.
            Me.tablemodelHierarchy = CType(Me.Table,modelHierarchyDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property modelno() As String
            Get
                Try 
                    ' A DBNull modelno fails the String conversion and is rethrown below with the
                    ' column and table named.
                    Return CType(Me(Me.tablemodelHierarchy.modelnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'modelno' in table 'modelHierarchy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchy.modelnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descendant() As String
            Get
                Try 
                    ' descendant is read the same way as modelno; only a DBNull cell takes the
                    ' Catch path.
                    Return CType(Me(Me.tablemodelHierarchy.descendantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descendant' in table 'modelHierarchy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchy.descendantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mlevel() As Integer
            Get
                Try 
                    ' A stored Integer such as 3 is returned as 3; DBNull raises
                    ' InvalidCastException, which the Catch rewraps.
                    Return CType(Me(Me.tablemodelHierarchy.mlevelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mlevel' in table 'modelHierarchy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchy.mlevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property carrySerial() As Integer
            Get
                Try 
                    ' carrySerial is read as an Integer; a null cell surfaces as a
                    ' StrongTypingException, not as 0.
                    Return CType(Me(Me.tablemodelHierarchy.carrySerialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carrySerial' in table 'modelHierarchy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchy.carrySerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property active() As Integer
            Get
                Try 
                    ' active is an Integer column here as well, so a DBNull cell leads to the
                    ' StrongTypingException below rather than a default value.
                    Return CType(Me(Me.tablemodelHierarchy.activeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'active' in table 'modelHierarchy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchy.activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lastupdate() As Date
            Get
                Try 
                    ' Returns the stored Date; an unset cell holding DBNull goes to the Catch.
                    Return CType(Me(Me.tablemodelHierarchy.lastupdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastupdate' in table 'modelHierarchy' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchy.lastupdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lastupdatedby() As String
            Get
                Try 
                    ' Reads lastupdatedby as text; DBNull triggers the rewrapped exception below.
                    Return CType(Me(Me.tablemodelHierarchy.lastupdatedbyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastupdatedby' in table 'modelHierarchy' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a string clears any DBNull left by SetlastupdatedbyNull and raises the
                ' column-change events.
                Me(Me.tablemodelHierarchy.lastupdatedbyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmodelnoNull() As Boolean
            ' Use before reading modelno, since its getter throws on DBNull.
            Return Me.IsNull(Me.tablemodelHierarchy.modelnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmodelnoNull()
            ' Puts DBNull into modelno; IsmodelnoNull then returns True.
            Me(Me.tablemodelHierarchy.modelnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsdescendantNull() As Boolean
            ' True only when descendant holds DBNull; an empty string counts as a value.
            Return Me.IsNull(Me.tablemodelHierarchy.descendantColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetdescendantNull()
            ' Clears descendant to DBNull, after which the descendant getter throws until a new
            ' value is written.
            Me(Me.tablemodelHierarchy.descendantColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsmlevelNull() As Boolean
            ' Reading mlevel while this is True throws, since DBNull does not convert to Integer.
            Return Me.IsNull(Me.tablemodelHierarchy.mlevelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetmlevelNull()
            ' Stores DBNull in mlevel; setting 0 instead would keep IsmlevelNull False.
            Me(Me.tablemodelHierarchy.mlevelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IscarrySerialNull() As Boolean
            ' Guard for the carrySerial getter, which does not fall back to a default on DBNull.
            Return Me.IsNull(Me.tablemodelHierarchy.carrySerialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetcarrySerialNull()
            ' Clears carrySerial to DBNull through the row indexer.
            Me(Me.tablemodelHierarchy.carrySerialColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsactiveNull() As Boolean
            ' True when active holds DBNull, the case in which the Integer getter throws.
            Return Me.IsNull(Me.tablemodelHierarchy.activeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetactiveNull()
            ' Stores DBNull in active for this hierarchy row.
            Me(Me.tablemodelHierarchy.activeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslastupdateNull() As Boolean
            ' Reports a missing lastupdate so callers can skip the Date getter, which would throw.
            Return Me.IsNull(Me.tablemodelHierarchy.lastupdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlastupdateNull()
            ' Clears lastupdate; the Date property then throws until it is set again.
            Me(Me.tablemodelHierarchy.lastupdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IslastupdatedbyNull() As Boolean
            ' Test before reading lastupdatedby to avoid the StrongTypingException.
            Return Me.IsNull(Me.tablemodelHierarchy.lastupdatedbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetlastupdatedbyNull()
            ' Stores DBNull in lastupdatedby, and IslastupdatedbyNull turns True.
            Me(Me.tablemodelHierarchy.lastupdatedbyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class modelHierarchyHistRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed handle to the owning modelHierarchyHistDataTable, set in the constructor; every
        ''' property of this row reads its column from it.
        ''' </summary>
        Private tablemodelHierarchyHist As modelHierarchyHistDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast relies on MyBase.New having already bound the row, and it fails if the
            ' table is not a modelHierarchyHistDataTable.
            Me.tablemodelHierarchyHist = CType(Me.Table,modelHierarchyHistDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lineNum() As Long
            Get
                ' With no Try here, a DBNull lineNum raises a plain InvalidCastException; any
                ' stored Long is returned directly.
                Return CType(Me(Me.tablemodelHierarchyHist.lineNumColumn),Long)
            End Get
            Set
                ' Writes the given Long through the indexer, which raises column-change events
                ' like every other setter.
                Me(Me.tablemodelHierarchyHist.lineNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property modelno() As String
            Get
                Try 
                    ' modelno is read as text; DBNull fails the conversion and is rewrapped below.
                    Return CType(Me(Me.tablemodelHierarchyHist.modelnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'modelno' in table 'modelHierarchyHist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the model number given; the String setter cannot mark the cell as null.
                Me(Me.tablemodelHierarchyHist.modelnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descendant() As String
            Get
                Try 
                    ' Only a DBNull descendant takes the Catch path; other text is returned
                    ' unchanged.
                    Return CType(Me(Me.tablemodelHierarchyHist.descendantColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'descendant' in table 'modelHierarchyHist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchyHist.descendantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property mlevel() As Integer
            Get
                Try 
                    ' Returns mlevel as an Integer, for example 2 for a stored 2; a DBNull cell
                    ' raises InvalidCastException, which is rewrapped.
                    Return CType(Me(Me.tablemodelHierarchyHist.mlevelColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mlevel' in table 'modelHierarchyHist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchyHist.mlevelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property carrySerial() As Integer
            Get
                Try 
                    ' carrySerial follows the same rule: a real number is returned, while DBNull
                    ' becomes a StrongTypingException.
                    Return CType(Me(Me.tablemodelHierarchyHist.carrySerialColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'carrySerial' in table 'modelHierarchyHist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchyHist.carrySerialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property active() As Integer
            Get
                Try 
                    ' active is an Integer in the history table too, and a null cell is reported
                    ' through the exception below.
                    Return CType(Me(Me.tablemodelHierarchyHist.activeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'active' in table 'modelHierarchyHist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchyHist.activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property status() As String
            Get
                Try 
                    ' status exists in this history row alongside the columns it shares with
                    ' modelHierarchyRow; a DBNull value fails the cast.
                    Return CType(Me(Me.tablemodelHierarchyHist.statusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'status' in table 'modelHierarchyHist' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablemodelHierarchyHist.statusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property lastupdate() As Date
            Get
                Try 
                    ' Returns lastupdate as a Date; DBNull is caught and rethrown with the column
                    ' and table named.
                    Return CType(Me(Me.tablemodelHierarchyHist.lastupdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastupdate' in table 'modelHierarchyHist' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the Date as is, replacing any DBNull held in the cell.
                Me(Me.tablemodelHierarchyHist.lastupdateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
