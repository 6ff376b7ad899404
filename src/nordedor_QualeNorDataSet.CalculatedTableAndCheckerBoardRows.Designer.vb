Option Strict Off
Option Explicit On

Partial Public Class nordedor_QualeNorDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CalculatedTableRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsTrisagionQNull() As Boolean
            Return Me.IsNull(Me.tableCalculatedTable.TrisagionQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetTrisagionQNull()
            Me(Me.tableCalculatedTable.TrisagionQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsHirmosCalNull() As Boolean
            Return Me.IsNull(Me.tableCalculatedTable.HirmosCalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetHirmosCalNull()
            Me(Me.tableCalculatedTable.HirmosCalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsApolysisCALNull() As Boolean
            Return Me.IsNull(Me.tableCalculatedTable.ApolysisCALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetApolysisCALNull()
            Me(Me.tableCalculatedTable.ApolysisCALColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsAscetismCALNull() As Boolean
            Return Me.IsNull(Me.tableCalculatedTable.AscetismCALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Sub SetAscetismCALNull()
            Me(Me.tableCalculatedTable.AscetismCALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CheckerBoardRow
        Inherits Global.System.Data.DataRow
        
        Private tableCheckerBoard As CheckerBoardDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCheckerBoard = CType(Me.Table,CheckerBoardDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBId() As Integer
            Get
                Return CType(Me(Me.tableCheckerBoard.CBIdColumn),Integer)
            End Get
            Set
                Me(Me.tableCheckerBoard.CBIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBMenaionQ() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBMenaionQColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBMenaionQ' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBMenaionQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBTriodionQ() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBTriodionQColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBTriodionQ' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBTriodionQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBAfterCrossQ() As Short
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBAfterCrossQColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBAfterCrossQ' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBAfterCrossQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBDayQ() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBDayQColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBDayQ' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBDayQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBTrop1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBTrop1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBTrop1' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBTrop1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBTrop2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBTrop2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBTrop2' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBTrop2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBTrop3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBTrop3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBTrop3' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBTrop3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBTitular() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBTitularColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBTitular' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBTitularColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBKondakion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBKondakionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBKondakion' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBKondakionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBAntiphons() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBAntiphonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBAntiphons' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBAntiphonsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBIsodhikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBIsodhikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBIsodhikon' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBIsodhikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBTrisagion() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBTrisagionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBTrisagion' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBTrisagionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBHirmos() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBHirmosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBHirmos' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBHirmosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBKinonikon() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBKinonikonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBKinonikon' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBKinonikonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBPostCom() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBPostComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBPostCom' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBPostComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBApolysis() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBApolysisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBApolysis' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBApolysisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBSpecial() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBSpecialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBSpecial' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBSpecialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBLiturgy() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBLiturgyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBLiturgy' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBLiturgyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBGMA() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBGMAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBGMA' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBGMAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBOrthros() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBOrthrosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBOrthros' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBOrthrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEpistle() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEpistleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEpistle' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEpistleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBGospel() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBGospelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBGospel' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBGospelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty1' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty2' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty3' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty4' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty5' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty6() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty6' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty7() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty7' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty8' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty9' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty10' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property CBEmpty11() As String
            Get
                Try 
                    Return CType(Me(Me.tableCheckerBoard.CBEmpty11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CBEmpty11' in table 'CheckerBoard' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCheckerBoard.CBEmpty11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Function IsCBMenaionQNull() As Boolean
            Return Me.IsNull(Me.tableCheckerBoard.CBMenaionQColumn)
        End Function
        
    End Class
    
End Class
