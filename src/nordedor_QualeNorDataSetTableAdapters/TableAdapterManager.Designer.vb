Namespace nordedor_QualeNorDataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft"& _ 
        ".VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _afterCrossTableAdapter As AfterCrossTableAdapter
        
        Private _calculatedTableTableAdapter As CalculatedTableTableAdapter
        
        Private _checkerBoardTableAdapter As CheckerBoardTableAdapter
        
        Private _dailyTableAdapter As DailyTableAdapter
        
        Private _detailedDailyTableAdapter As DetailedDailyTableAdapter
        
        Private _detailedMenaionTableAdapter As DetailedMenaionTableAdapter
        
        Private _detailedSSatTableAdapter As DetailedSSatTableAdapter
        
        Private _detailedSSunTableAdapter As DetailedSSunTableAdapter
        
        Private _detailedTriodionTableAdapter As DetailedTriodionTableAdapter
        
        Private _eothenaTableAdapter As EothenaTableAdapter
        
        Private _lOGUsersTableAdapter As LOGUsersTableAdapter
        
        Private _menaionTableAdapter As MenaionTableAdapter
        
        Private _mvReadingsTableAdapter As mvReadingsTableAdapter
        
        Private _oCTOECHOSTableAdapter As OCTOECHOSTableAdapter
        
        Private _similarCodeTankTableAdapter As SimilarCodeTankTableAdapter
        
        Private _specialSaturdayTableAdapter As SpecialSaturdayTableAdapter
        
        Private _specialSunTableAdapter As SpecialSunTableAdapter
        
        Private _sSnReadingsTableAdapter As SSnReadingsTableAdapter
        
        Private _sStReadingsTableAdapter As SStReadingsTableAdapter
        
        Private _triodionTableAdapter As TriodionTableAdapter
        
        Private _tRISAGIONtextTableAdapter As TRISAGIONtextTableAdapter
        
        Private _tvReadingsTableAdapter As tvReadingsTableAdapter
        
        Private _workMenaionTableAdapter As WorkMenaionTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property AfterCrossTableAdapter() As AfterCrossTableAdapter
            Get
                Return Me._afterCrossTableAdapter
            End Get
            Set
                Me._afterCrossTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CalculatedTableTableAdapter() As CalculatedTableTableAdapter
            Get
                Return Me._calculatedTableTableAdapter
            End Get
            Set
                Me._calculatedTableTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property CheckerBoardTableAdapter() As CheckerBoardTableAdapter
            Get
                Return Me._checkerBoardTableAdapter
            End Get
            Set
                Me._checkerBoardTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DailyTableAdapter() As DailyTableAdapter
            Get
                Return Me._dailyTableAdapter
            End Get
            Set
                Me._dailyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DetailedDailyTableAdapter() As DetailedDailyTableAdapter
            Get
                Return Me._detailedDailyTableAdapter
            End Get
            Set
                Me._detailedDailyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DetailedMenaionTableAdapter() As DetailedMenaionTableAdapter
            Get
                Return Me._detailedMenaionTableAdapter
            End Get
            Set
                Me._detailedMenaionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DetailedSSatTableAdapter() As DetailedSSatTableAdapter
            Get
                Return Me._detailedSSatTableAdapter
            End Get
            Set
                Me._detailedSSatTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DetailedSSunTableAdapter() As DetailedSSunTableAdapter
            Get
                Return Me._detailedSSunTableAdapter
            End Get
            Set
                Me._detailedSSunTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DetailedTriodionTableAdapter() As DetailedTriodionTableAdapter
            Get
                Return Me._detailedTriodionTableAdapter
            End Get
            Set
                Me._detailedTriodionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property EothenaTableAdapter() As EothenaTableAdapter
            Get
                Return Me._eothenaTableAdapter
            End Get
            Set
                Me._eothenaTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property LOGUsersTableAdapter() As LOGUsersTableAdapter
            Get
                Return Me._lOGUsersTableAdapter
            End Get
            Set
                Me._lOGUsersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property MenaionTableAdapter() As MenaionTableAdapter
            Get
                Return Me._menaionTableAdapter
            End Get
            Set
                Me._menaionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property mvReadingsTableAdapter() As mvReadingsTableAdapter
            Get
                Return Me._mvReadingsTableAdapter
            End Get
            Set
                Me._mvReadingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property OCTOECHOSTableAdapter() As OCTOECHOSTableAdapter
            Get
                Return Me._oCTOECHOSTableAdapter
            End Get
            Set
                Me._oCTOECHOSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SimilarCodeTankTableAdapter() As SimilarCodeTankTableAdapter
            Get
                Return Me._similarCodeTankTableAdapter
            End Get
            Set
                Me._similarCodeTankTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SpecialSaturdayTableAdapter() As SpecialSaturdayTableAdapter
            Get
                Return Me._specialSaturdayTableAdapter
            End Get
            Set
                Me._specialSaturdayTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SpecialSunTableAdapter() As SpecialSunTableAdapter
            Get
                Return Me._specialSunTableAdapter
            End Get
            Set
                Me._specialSunTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SSnReadingsTableAdapter() As SSnReadingsTableAdapter
            Get
                Return Me._sSnReadingsTableAdapter
            End Get
            Set
                Me._sSnReadingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SStReadingsTableAdapter() As SStReadingsTableAdapter
            Get
                Return Me._sStReadingsTableAdapter
            End Get
            Set
                Me._sStReadingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TriodionTableAdapter() As TriodionTableAdapter
            Get
                Return Me._triodionTableAdapter
            End Get
            Set
                Me._triodionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TRISAGIONtextTableAdapter() As TRISAGIONtextTableAdapter
            Get
                Return Me._tRISAGIONtextTableAdapter
            End Get
            Set
                Me._tRISAGIONtextTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property tvReadingsTableAdapter() As tvReadingsTableAdapter
            Get
                Return Me._tvReadingsTableAdapter
            End Get
            Set
                Me._tvReadingsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Micr"& _ 
            "osoft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d5"& _ 
            "0a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WorkMenaionTableAdapter() As WorkMenaionTableAdapter
            Get
                Return Me._workMenaionTableAdapter
            End Get
            Set
                Me._workMenaionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._afterCrossTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._afterCrossTableAdapter.Connection) Is Nothing)) Then
                    Return Me._afterCrossTableAdapter.Connection
                End If
                If ((Not (Me._calculatedTableTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._calculatedTableTableAdapter.Connection) Is Nothing)) Then
                    Return Me._calculatedTableTableAdapter.Connection
                End If
                If ((Not (Me._checkerBoardTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._checkerBoardTableAdapter.Connection) Is Nothing)) Then
                    Return Me._checkerBoardTableAdapter.Connection
                End If
                If ((Not (Me._dailyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dailyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._dailyTableAdapter.Connection
                End If
                If ((Not (Me._detailedDailyTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._detailedDailyTableAdapter.Connection) Is Nothing)) Then
                    Return Me._detailedDailyTableAdapter.Connection
                End If
                If ((Not (Me._detailedMenaionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._detailedMenaionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._detailedMenaionTableAdapter.Connection
                End If
                If ((Not (Me._detailedSSatTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._detailedSSatTableAdapter.Connection) Is Nothing)) Then
                    Return Me._detailedSSatTableAdapter.Connection
                End If
                If ((Not (Me._detailedSSunTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._detailedSSunTableAdapter.Connection) Is Nothing)) Then
                    Return Me._detailedSSunTableAdapter.Connection
                End If
                If ((Not (Me._detailedTriodionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._detailedTriodionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._detailedTriodionTableAdapter.Connection
                End If
                If ((Not (Me._eothenaTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eothenaTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eothenaTableAdapter.Connection
                End If
                If ((Not (Me._lOGUsersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._lOGUsersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._lOGUsersTableAdapter.Connection
                End If
                If ((Not (Me._menaionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._menaionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._menaionTableAdapter.Connection
                End If
                If ((Not (Me._mvReadingsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mvReadingsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mvReadingsTableAdapter.Connection
                End If
                If ((Not (Me._oCTOECHOSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._oCTOECHOSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._oCTOECHOSTableAdapter.Connection
                End If
                If ((Not (Me._similarCodeTankTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._similarCodeTankTableAdapter.Connection) Is Nothing)) Then
                    Return Me._similarCodeTankTableAdapter.Connection
                End If
                If ((Not (Me._specialSaturdayTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._specialSaturdayTableAdapter.Connection) Is Nothing)) Then
                    Return Me._specialSaturdayTableAdapter.Connection
                End If
                If ((Not (Me._specialSunTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._specialSunTableAdapter.Connection) Is Nothing)) Then
                    Return Me._specialSunTableAdapter.Connection
                End If
                If ((Not (Me._sSnReadingsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sSnReadingsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sSnReadingsTableAdapter.Connection
                End If
                If ((Not (Me._sStReadingsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sStReadingsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sStReadingsTableAdapter.Connection
                End If
                If ((Not (Me._triodionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._triodionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._triodionTableAdapter.Connection
                End If
                If ((Not (Me._tRISAGIONtextTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tRISAGIONtextTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRISAGIONtextTableAdapter.Connection
                End If
                If ((Not (Me._tvReadingsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tvReadingsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tvReadingsTableAdapter.Connection
                End If
                If ((Not (Me._workMenaionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._workMenaionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._workMenaionTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._afterCrossTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._calculatedTableTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._checkerBoardTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dailyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._detailedDailyTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._detailedMenaionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._detailedSSatTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._detailedSSunTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._detailedTriodionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eothenaTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._lOGUsersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._menaionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mvReadingsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._oCTOECHOSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._similarCodeTankTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._specialSaturdayTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._specialSunTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sSnReadingsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sStReadingsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._triodionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tRISAGIONtextTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tvReadingsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._workMenaionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Update rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As nordedor_QualeNorDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._afterCrossTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.AfterCross.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._afterCrossTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tRISAGIONtextTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TRISAGIONtext.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tRISAGIONtextTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._triodionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Triodion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._triodionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._sStReadingsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SStReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sStReadingsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._sSnReadingsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SSnReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._sSnReadingsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._specialSunTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SpecialSun.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._specialSunTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._specialSaturdayTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SpecialSaturday.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._specialSaturdayTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._similarCodeTankTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.SimilarCodeTank.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._similarCodeTankTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._oCTOECHOSTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.OCTOECHOS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._oCTOECHOSTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._mvReadingsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.mvReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._mvReadingsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._tvReadingsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.tvReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tvReadingsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._menaionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Menaion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._menaionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._eothenaTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Eothena.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._eothenaTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._detailedTriodionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DetailedTriodion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._detailedTriodionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._detailedSSunTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DetailedSSun.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._detailedSSunTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._detailedSSatTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DetailedSSat.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._detailedSSatTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._detailedMenaionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DetailedMenaion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._detailedMenaionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._detailedDailyTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DetailedDaily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._detailedDailyTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._dailyTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.Daily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._dailyTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._checkerBoardTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CheckerBoard.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._checkerBoardTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._calculatedTableTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.CalculatedTable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._calculatedTableTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._lOGUsersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.LOGUsers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._lOGUsersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._workMenaionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WorkMenaion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._workMenaionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Insert rows in top-down order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As nordedor_QualeNorDataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._afterCrossTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.AfterCross.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._afterCrossTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tRISAGIONtextTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TRISAGIONtext.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tRISAGIONtextTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._triodionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Triodion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._triodionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._sStReadingsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SStReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._sStReadingsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._sSnReadingsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SSnReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._sSnReadingsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._specialSunTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SpecialSun.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._specialSunTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._specialSaturdayTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SpecialSaturday.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._specialSaturdayTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._similarCodeTankTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.SimilarCodeTank.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._similarCodeTankTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._oCTOECHOSTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.OCTOECHOS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._oCTOECHOSTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._mvReadingsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.mvReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._mvReadingsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._tvReadingsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.tvReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tvReadingsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._menaionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Menaion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._menaionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._eothenaTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Eothena.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._eothenaTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._detailedTriodionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DetailedTriodion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._detailedTriodionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._detailedSSunTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DetailedSSun.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._detailedSSunTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._detailedSSatTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DetailedSSat.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._detailedSSatTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._detailedMenaionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DetailedMenaion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._detailedMenaionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._detailedDailyTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DetailedDaily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._detailedDailyTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._dailyTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.Daily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._dailyTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._checkerBoardTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.CheckerBoard.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._checkerBoardTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._calculatedTableTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.CalculatedTable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._calculatedTableTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._lOGUsersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.LOGUsers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._lOGUsersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._workMenaionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.WorkMenaion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._workMenaionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Delete rows in bottom-up order.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As nordedor_QualeNorDataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._workMenaionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.WorkMenaion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._workMenaionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._lOGUsersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.LOGUsers.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._lOGUsersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._calculatedTableTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CalculatedTable.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._calculatedTableTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._checkerBoardTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.CheckerBoard.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._checkerBoardTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._dailyTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Daily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._dailyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._detailedDailyTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DetailedDaily.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._detailedDailyTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._detailedMenaionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DetailedMenaion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._detailedMenaionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._detailedSSatTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DetailedSSat.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._detailedSSatTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._detailedSSunTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DetailedSSun.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._detailedSSunTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._detailedTriodionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DetailedTriodion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._detailedTriodionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._eothenaTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Eothena.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._eothenaTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._menaionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Menaion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._menaionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tvReadingsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.tvReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tvReadingsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._mvReadingsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.mvReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._mvReadingsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._oCTOECHOSTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.OCTOECHOS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._oCTOECHOSTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._similarCodeTankTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SimilarCodeTank.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._similarCodeTankTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._specialSaturdayTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SpecialSaturday.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._specialSaturdayTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._specialSunTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SpecialSun.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._specialSunTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._sSnReadingsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SSnReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._sSnReadingsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._sStReadingsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.SStReadings.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._sStReadingsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._triodionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.Triodion.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._triodionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._tRISAGIONtextTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TRISAGIONtext.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tRISAGIONtextTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._afterCrossTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.AfterCross.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._afterCrossTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Remove inserted rows that become updated rows after calling TableAdapter.Update(inserted rows) first
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Function GetRealUpdatedRows(ByVal updatedRows() As Global.System.Data.DataRow, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Global.System.Data.DataRow()
            If ((updatedRows Is Nothing)  _
                        OrElse (updatedRows.Length < 1)) Then
                Return updatedRows
            End If
            If ((allAddedRows Is Nothing)  _
                        OrElse (allAddedRows.Count < 1)) Then
                Return updatedRows
            End If
            Dim realUpdatedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim i As Integer = 0
            Do While (i < updatedRows.Length)
                Dim row As Global.System.Data.DataRow = updatedRows(i)
                If (allAddedRows.Contains(row) = false) Then
                    realUpdatedRows.Add(row)
                End If
                i = (i + 1)
            Loop
            Return realUpdatedRows.ToArray
        End Function
        
        '''<summary>
        '''Update all changes to the dataset.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As nordedor_QualeNorDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._afterCrossTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._afterCrossTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._calculatedTableTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._calculatedTableTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._checkerBoardTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._checkerBoardTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dailyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dailyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._detailedDailyTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._detailedDailyTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._detailedMenaionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._detailedMenaionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._detailedSSatTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._detailedSSatTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._detailedSSunTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._detailedSSunTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._detailedTriodionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._detailedTriodionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._eothenaTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eothenaTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._lOGUsersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._lOGUsersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._menaionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._menaionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._mvReadingsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mvReadingsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._oCTOECHOSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._oCTOECHOSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._similarCodeTankTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._similarCodeTankTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._specialSaturdayTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._specialSaturdayTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._specialSunTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._specialSunTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sSnReadingsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sSnReadingsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sStReadingsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sStReadingsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._triodionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._triodionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tRISAGIONtextTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tRISAGIONtextTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tvReadingsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tvReadingsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._workMenaionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._workMenaionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterMana"& _ 
                        "ger TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transact"& _ 
                        "ions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)()
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)()
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)()
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet()
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._afterCrossTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._afterCrossTableAdapter, Me._afterCrossTableAdapter.Connection)
                    Me._afterCrossTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._afterCrossTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._afterCrossTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._afterCrossTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._afterCrossTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._calculatedTableTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._calculatedTableTableAdapter, Me._calculatedTableTableAdapter.Connection)
                    Me._calculatedTableTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._calculatedTableTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._calculatedTableTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._calculatedTableTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._calculatedTableTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._checkerBoardTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._checkerBoardTableAdapter, Me._checkerBoardTableAdapter.Connection)
                    Me._checkerBoardTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._checkerBoardTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._checkerBoardTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._checkerBoardTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._checkerBoardTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dailyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dailyTableAdapter, Me._dailyTableAdapter.Connection)
                    Me._dailyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._dailyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._dailyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dailyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dailyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._detailedDailyTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._detailedDailyTableAdapter, Me._detailedDailyTableAdapter.Connection)
                    Me._detailedDailyTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedDailyTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._detailedDailyTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._detailedDailyTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._detailedDailyTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._detailedMenaionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._detailedMenaionTableAdapter, Me._detailedMenaionTableAdapter.Connection)
                    Me._detailedMenaionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedMenaionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._detailedMenaionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._detailedMenaionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._detailedMenaionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._detailedSSatTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._detailedSSatTableAdapter, Me._detailedSSatTableAdapter.Connection)
                    Me._detailedSSatTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedSSatTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._detailedSSatTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._detailedSSatTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._detailedSSatTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._detailedSSunTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._detailedSSunTableAdapter, Me._detailedSSunTableAdapter.Connection)
                    Me._detailedSSunTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedSSunTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._detailedSSunTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._detailedSSunTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._detailedSSunTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._detailedTriodionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._detailedTriodionTableAdapter, Me._detailedTriodionTableAdapter.Connection)
                    Me._detailedTriodionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedTriodionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._detailedTriodionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._detailedTriodionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._detailedTriodionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eothenaTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eothenaTableAdapter, Me._eothenaTableAdapter.Connection)
                    Me._eothenaTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._eothenaTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._eothenaTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eothenaTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eothenaTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._lOGUsersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._lOGUsersTableAdapter, Me._lOGUsersTableAdapter.Connection)
                    Me._lOGUsersTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._lOGUsersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._lOGUsersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._lOGUsersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._lOGUsersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._menaionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._menaionTableAdapter, Me._menaionTableAdapter.Connection)
                    Me._menaionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._menaionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._menaionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._menaionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._menaionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mvReadingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mvReadingsTableAdapter, Me._mvReadingsTableAdapter.Connection)
                    Me._mvReadingsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._mvReadingsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._mvReadingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mvReadingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mvReadingsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._oCTOECHOSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._oCTOECHOSTableAdapter, Me._oCTOECHOSTableAdapter.Connection)
                    Me._oCTOECHOSTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._oCTOECHOSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._oCTOECHOSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._oCTOECHOSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._oCTOECHOSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._similarCodeTankTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._similarCodeTankTableAdapter, Me._similarCodeTankTableAdapter.Connection)
                    Me._similarCodeTankTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._similarCodeTankTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._similarCodeTankTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._similarCodeTankTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._similarCodeTankTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._specialSaturdayTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._specialSaturdayTableAdapter, Me._specialSaturdayTableAdapter.Connection)
                    Me._specialSaturdayTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._specialSaturdayTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._specialSaturdayTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._specialSaturdayTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._specialSaturdayTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._specialSunTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._specialSunTableAdapter, Me._specialSunTableAdapter.Connection)
                    Me._specialSunTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._specialSunTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._specialSunTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._specialSunTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._specialSunTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sSnReadingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sSnReadingsTableAdapter, Me._sSnReadingsTableAdapter.Connection)
                    Me._sSnReadingsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sSnReadingsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sSnReadingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sSnReadingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sSnReadingsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sStReadingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sStReadingsTableAdapter, Me._sStReadingsTableAdapter.Connection)
                    Me._sStReadingsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._sStReadingsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._sStReadingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sStReadingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sStReadingsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._triodionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._triodionTableAdapter, Me._triodionTableAdapter.Connection)
                    Me._triodionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._triodionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._triodionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._triodionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._triodionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tRISAGIONtextTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tRISAGIONtextTableAdapter, Me._tRISAGIONtextTableAdapter.Connection)
                    Me._tRISAGIONtextTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tRISAGIONtextTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tRISAGIONtextTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tRISAGIONtextTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tRISAGIONtextTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tvReadingsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tvReadingsTableAdapter, Me._tvReadingsTableAdapter.Connection)
                    Me._tvReadingsTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._tvReadingsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._tvReadingsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tvReadingsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tvReadingsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._workMenaionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._workMenaionTableAdapter, Me._workMenaionTableAdapter.Connection)
                    Me._workMenaionTableAdapter.Connection = CType(workConnection,Global.System.Data.SqlClient.SqlConnection)
                    Me._workMenaionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.SqlClient.SqlTransaction)
                    If Me._workMenaionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._workMenaionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._workMenaionTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._afterCrossTableAdapter) Is Nothing) Then
                    Me._afterCrossTableAdapter.Connection = CType(revertConnections(Me._afterCrossTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._afterCrossTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._calculatedTableTableAdapter) Is Nothing) Then
                    Me._calculatedTableTableAdapter.Connection = CType(revertConnections(Me._calculatedTableTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._calculatedTableTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._checkerBoardTableAdapter) Is Nothing) Then
                    Me._checkerBoardTableAdapter.Connection = CType(revertConnections(Me._checkerBoardTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._checkerBoardTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dailyTableAdapter) Is Nothing) Then
                    Me._dailyTableAdapter.Connection = CType(revertConnections(Me._dailyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._dailyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._detailedDailyTableAdapter) Is Nothing) Then
                    Me._detailedDailyTableAdapter.Connection = CType(revertConnections(Me._detailedDailyTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedDailyTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._detailedMenaionTableAdapter) Is Nothing) Then
                    Me._detailedMenaionTableAdapter.Connection = CType(revertConnections(Me._detailedMenaionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedMenaionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._detailedSSatTableAdapter) Is Nothing) Then
                    Me._detailedSSatTableAdapter.Connection = CType(revertConnections(Me._detailedSSatTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedSSatTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._detailedSSunTableAdapter) Is Nothing) Then
                    Me._detailedSSunTableAdapter.Connection = CType(revertConnections(Me._detailedSSunTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedSSunTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._detailedTriodionTableAdapter) Is Nothing) Then
                    Me._detailedTriodionTableAdapter.Connection = CType(revertConnections(Me._detailedTriodionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._detailedTriodionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eothenaTableAdapter) Is Nothing) Then
                    Me._eothenaTableAdapter.Connection = CType(revertConnections(Me._eothenaTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._eothenaTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._lOGUsersTableAdapter) Is Nothing) Then
                    Me._lOGUsersTableAdapter.Connection = CType(revertConnections(Me._lOGUsersTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._lOGUsersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._menaionTableAdapter) Is Nothing) Then
                    Me._menaionTableAdapter.Connection = CType(revertConnections(Me._menaionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._menaionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mvReadingsTableAdapter) Is Nothing) Then
                    Me._mvReadingsTableAdapter.Connection = CType(revertConnections(Me._mvReadingsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._mvReadingsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._oCTOECHOSTableAdapter) Is Nothing) Then
                    Me._oCTOECHOSTableAdapter.Connection = CType(revertConnections(Me._oCTOECHOSTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._oCTOECHOSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._similarCodeTankTableAdapter) Is Nothing) Then
                    Me._similarCodeTankTableAdapter.Connection = CType(revertConnections(Me._similarCodeTankTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._similarCodeTankTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._specialSaturdayTableAdapter) Is Nothing) Then
                    Me._specialSaturdayTableAdapter.Connection = CType(revertConnections(Me._specialSaturdayTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._specialSaturdayTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._specialSunTableAdapter) Is Nothing) Then
                    Me._specialSunTableAdapter.Connection = CType(revertConnections(Me._specialSunTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._specialSunTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sSnReadingsTableAdapter) Is Nothing) Then
                    Me._sSnReadingsTableAdapter.Connection = CType(revertConnections(Me._sSnReadingsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sSnReadingsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sStReadingsTableAdapter) Is Nothing) Then
                    Me._sStReadingsTableAdapter.Connection = CType(revertConnections(Me._sStReadingsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._sStReadingsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._triodionTableAdapter) Is Nothing) Then
                    Me._triodionTableAdapter.Connection = CType(revertConnections(Me._triodionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._triodionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tRISAGIONtextTableAdapter) Is Nothing) Then
                    Me._tRISAGIONtextTableAdapter.Connection = CType(revertConnections(Me._tRISAGIONtextTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tRISAGIONtextTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tvReadingsTableAdapter) Is Nothing) Then
                    Me._tvReadingsTableAdapter.Connection = CType(revertConnections(Me._tvReadingsTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._tvReadingsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._workMenaionTableAdapter) Is Nothing) Then
                    Me._workMenaionTableAdapter.Connection = CType(revertConnections(Me._workMenaionTableAdapter),Global.System.Data.SqlClient.SqlConnection)
                    Me._workMenaionTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Protected Overridable Function MatchTableAdapterConnection(ByVal inputConnection As Global.System.Data.IDbConnection) As Boolean
            If (Not (Me._connection) Is Nothing) Then
                Return true
            End If
            If ((Me.Connection Is Nothing)  _
                        OrElse (inputConnection Is Nothing)) Then
                Return true
            End If
            If String.Equals(Me.Connection.ConnectionString, inputConnection.ConnectionString, Global.System.StringComparison.Ordinal) Then
                Return true
            End If
            Return false
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
        
        '''<summary>
        '''Used to sort self-referenced table's rows
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
            
            Private _relation As Global.System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
            Friend Sub New(ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
                MyBase.New
                Me._relation = relation
                If childFirst Then
                    Me._childFirst = -1
                Else
                    Me._childFirst = 1
                End If
            End Sub
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
            Private Function GetRoot(ByVal row As Global.System.Data.DataRow, ByRef distance As Integer) As Global.System.Data.DataRow
                Global.System.Diagnostics.Debug.Assert((Not (row) Is Nothing))
                Dim root As Global.System.Data.DataRow = row
                distance = 0
                
                Dim traversedRows As Global.System.Collections.Generic.IDictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow) = New Global.System.Collections.Generic.Dictionary(Of Global.System.Data.DataRow, Global.System.Data.DataRow)()
                traversedRows(row) = row
                
                Dim parent As Global.System.Data.DataRow = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                
                Do While ((Not (parent) Is Nothing)  _
                            AndAlso (traversedRows.ContainsKey(parent) = false))
                    distance = (distance + 1)
                    root = parent
                    traversedRows(parent) = parent
                    parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.[Default])
                    
                Loop
                
                If (distance = 0) Then
                    traversedRows.Clear
                    traversedRows(row) = row
                    parent = row.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                    
                    Do While ((Not (parent) Is Nothing)  _
                                AndAlso (traversedRows.ContainsKey(parent) = false))
                        distance = (distance + 1)
                        root = parent
                        traversedRows(parent) = parent
                        parent = parent.GetParentRow(Me._relation, Global.System.Data.DataRowVersion.Original)
                        
                    Loop
                End If
                
                Return root
            End Function
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "18.0.0.0")>  _
            Public Function Compare(ByVal row1 As Global.System.Data.DataRow, ByVal row2 As Global.System.Data.DataRow) As Integer Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow).Compare
                If Object.ReferenceEquals(row1, row2) Then
                    Return 0
                End If
                If (row1 Is Nothing) Then
                    Return -1
                End If
                If (row2 Is Nothing) Then
                    Return 1
                End If
                
                Dim distance1 As Integer = 0
                Dim root1 As Global.System.Data.DataRow = Me.GetRoot(row1, distance1)
                
                Dim distance2 As Integer = 0
                Dim root2 As Global.System.Data.DataRow = Me.GetRoot(row2, distance2)
                
                If Object.ReferenceEquals(root1, root2) Then
                    Return (Me._childFirst * distance1.CompareTo(distance2))
                Else
                    Global.System.Diagnostics.Debug.Assert(((Not (root1.Table) Is Nothing)  _
                                    AndAlso (Not (root2.Table) Is Nothing)))
                    If (root1.Table.Rows.IndexOf(root1) < root2.Table.Rows.IndexOf(root2)) Then
                        Return -1
                    Else
                        Return 1
                    End If
                End If
            End Function
        End Class
    End Class
End Namespace
