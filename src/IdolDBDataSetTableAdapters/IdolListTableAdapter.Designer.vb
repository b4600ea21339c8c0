Namespace IdolDBDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class IdolListTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "IdolList"
            tableMapping.ColumnMappings.Add("SearchName", "SearchName")
            tableMapping.ColumnMappings.Add("Dummy1", "Dummy1")
            tableMapping.ColumnMappings.Add("Dummy2", "Dummy2")
            tableMapping.ColumnMappings.Add("Rarity", "Rarity")
            tableMapping.ColumnMappings.Add("NickName", "NickName")
            tableMapping.ColumnMappings.Add("IdolName", "IdolName")
            tableMapping.ColumnMappings.Add("IdolType", "IdolType")
            tableMapping.ColumnMappings.Add("IdolNum", "IdolNum")
            tableMapping.ColumnMappings.Add("AblLv", "AblLv")
            tableMapping.ColumnMappings.Add("RevTotalApl", "RevTotalApl")
            tableMapping.ColumnMappings.Add("RevVo", "RevVo")
            tableMapping.ColumnMappings.Add("RevDa", "RevDa")
            tableMapping.ColumnMappings.Add("RevVi", "RevVi")
            tableMapping.ColumnMappings.Add("RevLife", "RevLife")
            tableMapping.ColumnMappings.Add("SklType", "SklType")
            tableMapping.ColumnMappings.Add("SklTgt", "SklTgt")
            tableMapping.ColumnMappings.Add("SklEff", "SklEff")
            tableMapping.ColumnMappings.Add("AblInt", "AblInt")
            tableMapping.ColumnMappings.Add("AblRate", "AblRate")
            tableMapping.ColumnMappings.Add("AblDur", "AblDur")
            tableMapping.ColumnMappings.Add("AblTgt", "AblTgt")
            tableMapping.ColumnMappings.Add("AblEff", "AblEff")
            tableMapping.ColumnMappings.Add("TotalApl", "TotalApl")
            tableMapping.ColumnMappings.Add("Vo", "Vo")
            tableMapping.ColumnMappings.Add("Da", "Da")
            tableMapping.ColumnMappings.Add("Vi", "Vi")
            tableMapping.ColumnMappings.Add("Life", "Life")
            tableMapping.ColumnMappings.Add("Voice", "Voice")
            tableMapping.ColumnMappings.Add("SoloVer", "SoloVer")
            tableMapping.ColumnMappings.Add("Special", "Special")
            tableMapping.ColumnMappings.Add("SupTotalApl", "SupTotalApl")
            tableMapping.ColumnMappings.Add("SupVo", "SupVo")
            tableMapping.ColumnMappings.Add("SupDa", "SupDa")
            tableMapping.ColumnMappings.Add("SupVi", "SupVi")
            tableMapping.ColumnMappings.Add("SupTotalGr", "SupTotalGr")
            tableMapping.ColumnMappings.Add("SupVoGr", "SupVoGr")
            tableMapping.ColumnMappings.Add("SupDaGr", "SupDaGr")
            tableMapping.ColumnMappings.Add("SupViGr", "SupViGr")
            tableMapping.ColumnMappings.Add("Backup1", "Backup1")
            tableMapping.ColumnMappings.Add("Backup2", "Backup2")
            tableMapping.ColumnMappings.Add("Backup3", "Backup3")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `IdolList` WHERE (((? = 1 AND `Dummy1` IS NULL) OR (`Dummy1` = ?)) AN"& _ 
                "D ((? = 1 AND `Dummy2` IS NULL) OR (`Dummy2` = ?)) AND (`SearchName` = ?) AND ("& _ 
                "(? = 1 AND `Rarity` IS NULL) OR (`Rarity` = ?)) AND ((? = 1 AND `NickName` IS NU"& _ 
                "LL) OR (`NickName` = ?)) AND ((? = 1 AND `IdolName` IS NULL) OR (`IdolName` = ?)"& _ 
                ") AND ((? = 1 AND `IdolType` IS NULL) OR (`IdolType` = ?)) AND ((? = 1 AND `Idol"& _ 
                "Num` IS NULL) OR (`IdolNum` = ?)) AND ((? = 1 AND `AblLv` IS NULL) OR (`AblLv` ="& _ 
                " ?)) AND ((? = 1 AND `RevTotalApl` IS NULL) OR (`RevTotalApl` = ?)) AND ((? = 1 "& _ 
                "AND `RevVo` IS NULL) OR (`RevVo` = ?)) AND ((? = 1 AND `RevDa` IS NULL) OR (`Rev"& _ 
                "Da` = ?)) AND ((? = 1 AND `RevVi` IS NULL) OR (`RevVi` = ?)) AND ((? = 1 AND `Re"& _ 
                "vLife` IS NULL) OR (`RevLife` = ?)) AND ((? = 1 AND `SklType` IS NULL) OR (`SklT"& _ 
                "ype` = ?)) AND ((? = 1 AND `SklTgt` IS NULL) OR (`SklTgt` = ?)) AND ((? = 1 AND "& _ 
                "`SklEff` IS NULL) OR (`SklEff` = ?)) AND ((? = 1 AND `AblInt` IS NULL) OR (`AblI"& _ 
                "nt` = ?)) AND ((? = 1 AND `AblRate` IS NULL) OR (`AblRate` = ?)) AND ((? = 1 AND"& _ 
                " `AblDur` IS NULL) OR (`AblDur` = ?)) AND ((? = 1 AND `AblTgt` IS NULL) OR (`Abl"& _ 
                "Tgt` = ?)) AND ((? = 1 AND `AblEff` IS NULL) OR (`AblEff` = ?)) AND ((? = 1 AND "& _ 
                "`TotalApl` IS NULL) OR (`TotalApl` = ?)) AND ((? = 1 AND `Vo` IS NULL) OR (`Vo` "& _ 
                "= ?)) AND ((? = 1 AND `Da` IS NULL) OR (`Da` = ?)) AND ((? = 1 AND `Vi` IS NULL)"& _ 
                " OR (`Vi` = ?)) AND ((? = 1 AND `Life` IS NULL) OR (`Life` = ?)) AND ((? = 1 AND"& _ 
                " `Voice` IS NULL) OR (`Voice` = ?)) AND ((? = 1 AND `SoloVer` IS NULL) OR (`Solo"& _ 
                "Ver` = ?)) AND ((? = 1 AND `Special` IS NULL) OR (`Special` = ?)) AND ((? = 1 AN"& _ 
                "D `SupTotalApl` IS NULL) OR (`SupTotalApl` = ?)) AND ((? = 1 AND `SupVo` IS NULL"& _ 
                ") OR (`SupVo` = ?)) AND ((? = 1 AND `SupDa` IS NULL) OR (`SupDa` = ?)) AND ((? ="& _ 
                " 1 AND `SupVi` IS NULL) OR (`SupVi` = ?)) AND ((? = 1 AND `SupTotalGr` IS NULL) "& _ 
                "OR (`SupTotalGr` = ?)) AND ((? = 1 AND `SupVoGr` IS NULL) OR (`SupVoGr` = ?)) AN"& _ 
                "D ((? = 1 AND `SupDaGr` IS NULL) OR (`SupDaGr` = ?)) AND ((? = 1 AND `SupViGr` I"& _ 
                "S NULL) OR (`SupViGr` = ?)) AND ((? = 1 AND `Backup1` IS NULL) OR (`Backup1` = ?"& _ 
                ")) AND ((? = 1 AND `Backup2` IS NULL) OR (`Backup2` = ?)) AND ((? = 1 AND `Backu"& _ 
                "p3` IS NULL) OR (`Backup3` = ?)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.OleDb.OleDbParameter = New Global.System.Data.OleDb.OleDbParameter("IsNull_Dummy1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy1", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Dummy1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy1", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Dummy2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy2", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Dummy2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy2", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SearchName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SearchName", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Rarity", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rarity", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Rarity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rarity", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_NickName", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NickName", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_NickName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NickName", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_IdolName", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolName", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_IdolName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolName", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_IdolType", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolType", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_IdolType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolType", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_IdolNum", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolNum", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_IdolNum", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "IdolNum", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblLv", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblLv", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblLv", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblLv", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevTotalApl", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevTotalApl", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevTotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevTotalApl", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevVo", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevVo", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevVo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevVo", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevDa", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevDa", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevDa", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevDa", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevVi", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevVi", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevVi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevVi", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevLife", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevLife", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevLife", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevLife", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SklType", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklType", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SklType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklType", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SklTgt", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklTgt", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SklTgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklTgt", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SklEff", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklEff", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SklEff", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SklEff", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblInt", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblInt", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblInt", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblInt", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblRate", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblRate", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblRate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblRate", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblDur", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblDur", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblDur", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblDur", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblTgt", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblTgt", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblTgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblTgt", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblEff", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblEff", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblEff", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblEff", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_TotalApl", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TotalApl", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_TotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "TotalApl", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Vo", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Vo", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Vo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Vo", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Da", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Da", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Da", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Da", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Vi", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Vi", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Vi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Vi", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Life", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Life", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Life", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Life", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Voice", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Voice", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Voice", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Voice", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SoloVer", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SoloVer", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SoloVer", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SoloVer", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Special", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Special", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Special", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Special", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupTotalApl", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupTotalApl", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupTotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupTotalApl", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupVo", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupVo", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupVo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVo", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupDa", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupDa", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupDa", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupDa", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupVi", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupVi", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupVi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVi", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupTotalGr", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupTotalGr", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupTotalGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupTotalGr", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupVoGr", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupVoGr", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupVoGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVoGr", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupDaGr", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupDaGr", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupDaGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupDaGr", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupViGr", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupViGr", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupViGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupViGr", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Backup1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup1", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Backup1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup1", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Backup2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup2", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Backup2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup2", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Backup3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup3", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Backup3", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup3", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `IdolList` (`Dummy1`, `Dummy2`, `SearchName`, `Rarity`, `NickName`, `"& _ 
                "IdolName`, `IdolType`, `IdolNum`, `AblLv`, `RevTotalApl`, `RevVo`, `RevDa`, `Rev"& _ 
                "Vi`, `RevLife`, `SklType`, `SklTgt`, `SklEff`, `AblInt`, `AblRate`, `AblDur`, `A"& _ 
                "blTgt`, `AblEff`, `TotalApl`, `Vo`, `Da`, `Vi`, `Life`, `Voice`, `SoloVer`, `Spe"& _ 
                "cial`, `SupTotalApl`, `SupVo`, `SupDa`, `SupVi`, `SupTotalGr`, `SupVoGr`, `SupDa"& _ 
                "Gr`, `SupViGr`, `Backup1`, `Backup2`, `Backup3`) VALUES (?, ?, ?, ?, ?, ?, ?, ?,"& _ 
                " ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?"& _ 
                ", ?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.OleDb.OleDbParameter("Dummy1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy1", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Dummy2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy2", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SearchName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SearchName", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Rarity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rarity", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("NickName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NickName", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IdolName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolName", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IdolType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolType", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IdolNum", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "IdolNum", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblLv", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblLv", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevTotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevTotalApl", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevVo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevVo", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevDa", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevDa", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevVi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevVi", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevLife", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevLife", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SklType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklType", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SklTgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklTgt", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SklEff", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SklEff", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblInt", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblInt", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblRate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblRate", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblDur", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblDur", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblTgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblTgt", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblEff", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblEff", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("TotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "TotalApl", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Vo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Vo", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Da", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Da", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Vi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Vi", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Life", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Life", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Voice", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Voice", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SoloVer", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SoloVer", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Special", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Special", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupTotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupTotalApl", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupVo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVo", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupDa", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupDa", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupVi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVi", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupTotalGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupTotalGr", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupVoGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVoGr", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupDaGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupDaGr", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupViGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupViGr", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Backup1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup1", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Backup2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup2", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Backup3", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup3", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `IdolList` SET `Dummy1` = ?, `Dummy2` = ?, `SearchName` = ?, `Rarity` = ?,"& _ 
                " `NickName` = ?, `IdolName` = ?, `IdolType` = ?, `IdolNum` = ?, `AblLv` = ?, `Re"& _ 
                "vTotalApl` = ?, `RevVo` = ?, `RevDa` = ?, `RevVi` = ?, `RevLife` = ?, `SklType` "& _ 
                "= ?, `SklTgt` = ?, `SklEff` = ?, `AblInt` = ?, `AblRate` = ?, `AblDur` = ?, `Abl"& _ 
                "Tgt` = ?, `AblEff` = ?, `TotalApl` = ?, `Vo` = ?, `Da` = ?, `Vi` = ?, `Life` = ?"& _ 
                ", `Voice` = ?, `SoloVer` = ?, `Special` = ?, `SupTotalApl` = ?, `SupVo` = ?, `Su"& _ 
                "pDa` = ?, `SupVi` = ?, `SupTotalGr` = ?, `SupVoGr` = ?, `SupDaGr` = ?, `SupViGr`"& _ 
                " = ?, `Backup1` = ?, `Backup2` = ?, `Backup3` = ? WHERE (((? = 1 AND `Dummy1` I"& _ 
                "S NULL) OR (`Dummy1` = ?)) AND ((? = 1 AND `Dummy2` IS NULL) OR (`Dummy2` = ?))"& _ 
                " AND (`SearchName` = ?) AND ((? = 1 AND `Rarity` IS NULL) OR (`Rarity` = ?)) AND"& _ 
                " ((? = 1 AND `NickName` IS NULL) OR (`NickName` = ?)) AND ((? = 1 AND `IdolName`"& _ 
                " IS NULL) OR (`IdolName` = ?)) AND ((? = 1 AND `IdolType` IS NULL) OR (`IdolType"& _ 
                "` = ?)) AND ((? = 1 AND `IdolNum` IS NULL) OR (`IdolNum` = ?)) AND ((? = 1 AND `"& _ 
                "AblLv` IS NULL) OR (`AblLv` = ?)) AND ((? = 1 AND `RevTotalApl` IS NULL) OR (`Re"& _ 
                "vTotalApl` = ?)) AND ((? = 1 AND `RevVo` IS NULL) OR (`RevVo` = ?)) AND ((? = 1 "& _ 
                "AND `RevDa` IS NULL) OR (`RevDa` = ?)) AND ((? = 1 AND `RevVi` IS NULL) OR (`Rev"& _ 
                "Vi` = ?)) AND ((? = 1 AND `RevLife` IS NULL) OR (`RevLife` = ?)) AND ((? = 1 AND"& _ 
                " `SklType` IS NULL) OR (`SklType` = ?)) AND ((? = 1 AND `SklTgt` IS NULL) OR (`S"& _ 
                "klTgt` = ?)) AND ((? = 1 AND `SklEff` IS NULL) OR (`SklEff` = ?)) AND ((? = 1 AN"& _ 
                "D `AblInt` IS NULL) OR (`AblInt` = ?)) AND ((? = 1 AND `AblRate` IS NULL) OR (`A"& _ 
                "blRate` = ?)) AND ((? = 1 AND `AblDur` IS NULL) OR (`AblDur` = ?)) AND ((? = 1 A"& _ 
                "ND `AblTgt` IS NULL) OR (`AblTgt` = ?)) AND ((? = 1 AND `AblEff` IS NULL) OR (`A"& _ 
                "blEff` = ?)) AND ((? = 1 AND `TotalApl` IS NULL) OR (`TotalApl` = ?)) AND ((? = "& _ 
                "1 AND `Vo` IS NULL) OR (`Vo` = ?)) AND ((? = 1 AND `Da` IS NULL) OR (`Da` = ?)) "& _ 
                "AND ((? = 1 AND `Vi` IS NULL) OR (`Vi` = ?)) AND ((? = 1 AND `Life` IS NULL) OR "& _ 
                "(`Life` = ?)) AND ((? = 1 AND `Voice` IS NULL) OR (`Voice` = ?)) AND ((? = 1 AND"& _ 
                " `SoloVer` IS NULL) OR (`SoloVer` = ?)) AND ((? = 1 AND `Special` IS NULL) OR (`"& _ 
                "Special` = ?)) AND ((? = 1 AND `SupTotalApl` IS NULL) OR (`SupTotalApl` = ?)) AN"& _ 
                "D ((? = 1 AND `SupVo` IS NULL) OR (`SupVo` = ?)) AND ((? = 1 AND `SupDa` IS NULL"& _ 
                ") OR (`SupDa` = ?)) AND ((? = 1 AND `SupVi` IS NULL) OR (`SupVi` = ?)) AND ((? ="& _ 
                " 1 AND `SupTotalGr` IS NULL) OR (`SupTotalGr` = ?)) AND ((? = 1 AND `SupVoGr` IS"& _ 
                " NULL) OR (`SupVoGr` = ?)) AND ((? = 1 AND `SupDaGr` IS NULL) OR (`SupDaGr` = ?)"& _ 
                ") AND ((? = 1 AND `SupViGr` IS NULL) OR (`SupViGr` = ?)) AND ((? = 1 AND `Backup"& _ 
                "1` IS NULL) OR (`Backup1` = ?)) AND ((? = 1 AND `Backup2` IS NULL) OR (`Backup2`"& _ 
                " = ?)) AND ((? = 1 AND `Backup3` IS NULL) OR (`Backup3` = ?)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.OleDb.OleDbParameter("Dummy1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy1", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Dummy2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy2", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SearchName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SearchName", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Rarity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rarity", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("NickName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NickName", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IdolName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolName", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IdolType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolType", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IdolNum", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "IdolNum", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblLv", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblLv", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevTotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevTotalApl", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevVo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevVo", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevDa", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevDa", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevVi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevVi", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("RevLife", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevLife", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SklType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklType", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SklTgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklTgt", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SklEff", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SklEff", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblInt", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblInt", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblRate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblRate", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblDur", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblDur", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblTgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblTgt", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("AblEff", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblEff", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("TotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "TotalApl", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Vo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Vo", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Da", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Da", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Vi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Vi", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Life", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Life", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Voice", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Voice", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SoloVer", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SoloVer", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Special", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Special", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupTotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupTotalApl", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupVo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVo", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupDa", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupDa", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupVi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVi", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupTotalGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupTotalGr", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupVoGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVoGr", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupDaGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupDaGr", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("SupViGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupViGr", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Backup1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup1", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Backup2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup2", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Backup3", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup3", Global.System.Data.DataRowVersion.Current, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Dummy1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy1", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Dummy1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy1", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Dummy2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy2", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Dummy2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Dummy2", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SearchName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SearchName", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Rarity", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rarity", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Rarity", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Rarity", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_NickName", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NickName", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_NickName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "NickName", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_IdolName", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolName", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_IdolName", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolName", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_IdolType", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolType", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_IdolType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolType", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_IdolNum", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IdolNum", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_IdolNum", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "IdolNum", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblLv", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblLv", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblLv", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblLv", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevTotalApl", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevTotalApl", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevTotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevTotalApl", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevVo", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevVo", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevVo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevVo", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevDa", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevDa", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevDa", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevDa", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevVi", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevVi", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevVi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevVi", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_RevLife", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RevLife", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_RevLife", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "RevLife", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SklType", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklType", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SklType", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklType", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SklTgt", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklTgt", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SklTgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklTgt", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SklEff", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SklEff", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SklEff", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SklEff", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblInt", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblInt", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblInt", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblInt", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblRate", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblRate", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblRate", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblRate", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblDur", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblDur", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblDur", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblDur", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblTgt", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblTgt", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblTgt", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblTgt", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_AblEff", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AblEff", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_AblEff", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "AblEff", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_TotalApl", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "TotalApl", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_TotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "TotalApl", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Vo", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Vo", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Vo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Vo", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Da", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Da", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Da", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Da", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Vi", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Vi", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Vi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Vi", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Life", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Life", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Life", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "Life", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Voice", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Voice", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Voice", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Voice", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SoloVer", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SoloVer", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SoloVer", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SoloVer", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Special", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Special", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Special", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Special", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupTotalApl", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupTotalApl", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupTotalApl", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupTotalApl", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupVo", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupVo", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupVo", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVo", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupDa", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupDa", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupDa", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupDa", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupVi", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupVi", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupVi", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVi", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupTotalGr", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupTotalGr", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupTotalGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupTotalGr", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupVoGr", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupVoGr", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupVoGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupVoGr", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupDaGr", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupDaGr", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupDaGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupDaGr", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_SupViGr", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "SupViGr", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_SupViGr", Global.System.Data.OleDb.OleDbType.[Numeric], 0, Global.System.Data.ParameterDirection.Input, CType(18,Byte), CType(0,Byte), "SupViGr", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Backup1", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup1", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Backup1", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup1", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Backup2", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup2", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Backup2", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup2", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("IsNull_Backup3", Global.System.Data.OleDb.OleDbType.[Integer], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup3", Global.System.Data.DataRowVersion.Original, true, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.OleDb.OleDbParameter("Original_Backup3", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Backup3", Global.System.Data.DataRowVersion.Original, false, Nothing)
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.IdolDBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT           IdolList.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM             IdolList"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY      Rarity DESC, IdolType, IdolName"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As IdolDBDataSet.IdolListDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As IdolDBDataSet.IdolListDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As IdolDBDataSet.IdolListDataTable = New IdolDBDataSet.IdolListDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As IdolDBDataSet.IdolListDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As IdolDBDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "IdolList")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Dummy1 As String, ByVal Original_Dummy2 As String, ByVal Original_SearchName As String, ByVal Original_Rarity As String, ByVal Original_NickName As String, ByVal Original_IdolName As String, ByVal Original_IdolType As String, ByVal Original_IdolNum As Global.System.Nullable(Of Decimal), ByVal Original_AblLv As Global.System.Nullable(Of Decimal), ByVal Original_RevTotalApl As Global.System.Nullable(Of Decimal), ByVal Original_RevVo As Global.System.Nullable(Of Decimal), ByVal Original_RevDa As Global.System.Nullable(Of Decimal), ByVal Original_RevVi As Global.System.Nullable(Of Decimal), ByVal Original_RevLife As Global.System.Nullable(Of Decimal), ByVal Original_SklType As String, ByVal Original_SklTgt As String, ByVal Original_SklEff As Global.System.Nullable(Of Decimal), ByVal Original_AblInt As Global.System.Nullable(Of Decimal), ByVal Original_AblRate As String, ByVal Original_AblDur As String, ByVal Original_AblTgt As String, ByVal Original_AblEff As Global.System.Nullable(Of Decimal), ByVal Original_TotalApl As Global.System.Nullable(Of Decimal), ByVal Original_Vo As Global.System.Nullable(Of Decimal), ByVal Original_Da As Global.System.Nullable(Of Decimal), ByVal Original_Vi As Global.System.Nullable(Of Decimal), ByVal Original_Life As Global.System.Nullable(Of Decimal), ByVal Original_Voice As String, ByVal Original_SoloVer As String, ByVal Original_Special As String, ByVal Original_SupTotalApl As Global.System.Nullable(Of Decimal), ByVal Original_SupVo As Global.System.Nullable(Of Decimal), ByVal Original_SupDa As Global.System.Nullable(Of Decimal), ByVal Original_SupVi As Global.System.Nullable(Of Decimal), ByVal Original_SupTotalGr As Global.System.Nullable(Of Decimal), ByVal Original_SupVoGr As Global.System.Nullable(Of Decimal), ByVal Original_SupDaGr As Global.System.Nullable(Of Decimal), ByVal Original_SupViGr As Global.System.Nullable(Of Decimal), ByVal Original_Backup1 As String, ByVal Original_Backup2 As String, ByVal Original_Backup3 As String) As Integer
            If (Original_Dummy1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Dummy1,String)
            End If
            If (Original_Dummy2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Dummy2,String)
            End If
            If (Original_SearchName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_SearchName,String)
            End If
            If (Original_Rarity Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Rarity,String)
            End If
            If (Original_NickName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_NickName,String)
            End If
            If (Original_IdolName Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_IdolName,String)
            End If
            If (Original_IdolType Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_IdolType,String)
            End If
            If (Original_IdolNum.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_IdolNum.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_AblLv.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_AblLv.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_RevTotalApl.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_RevTotalApl.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_RevVo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_RevVo.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_RevDa.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_RevDa.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_RevVi.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_RevVi.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_RevLife.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_RevLife.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_SklType Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_SklType,String)
            End If
            If (Original_SklTgt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_SklTgt,String)
            End If
            If (Original_SklEff.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_SklEff.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_AblInt.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_AblInt.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_AblRate Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_AblRate,String)
            End If
            If (Original_AblDur Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_AblDur,String)
            End If
            If (Original_AblTgt Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_AblTgt,String)
            End If
            If (Original_AblEff.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_AblEff.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalApl.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_TotalApl.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_Vo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Vo.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_Da.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Da.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_Vi.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Vi.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_Life.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Life.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_Voice Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Voice,String)
            End If
            If (Original_SoloVer Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_SoloVer,String)
            End If
            If (Original_Special Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Special,String)
            End If
            If (Original_SupTotalApl.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_SupTotalApl.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_SupVo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_SupVo.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_SupDa.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_SupDa.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_SupVi.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_SupVi.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_SupTotalGr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_SupTotalGr.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_SupVoGr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_SupVoGr.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_SupDaGr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_SupDaGr.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_SupViGr.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_SupViGr.Value,Decimal)
            Else
                Me.Adapter.DeleteCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_Backup1 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Backup1,String)
            End If
            If (Original_Backup2 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Backup2,String)
            End If
            If (Original_Backup3 Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Backup3,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal Dummy1 As String, ByVal Dummy2 As String, ByVal SearchName As String, ByVal Rarity As String, ByVal NickName As String, ByVal IdolName As String, ByVal IdolType As String, ByVal IdolNum As Global.System.Nullable(Of Decimal), ByVal AblLv As Global.System.Nullable(Of Decimal), ByVal RevTotalApl As Global.System.Nullable(Of Decimal), ByVal RevVo As Global.System.Nullable(Of Decimal), ByVal RevDa As Global.System.Nullable(Of Decimal), ByVal RevVi As Global.System.Nullable(Of Decimal), ByVal RevLife As Global.System.Nullable(Of Decimal), ByVal SklType As String, ByVal SklTgt As String, ByVal SklEff As Global.System.Nullable(Of Decimal), ByVal AblInt As Global.System.Nullable(Of Decimal), ByVal AblRate As String, ByVal AblDur As String, ByVal AblTgt As String, ByVal AblEff As Global.System.Nullable(Of Decimal), ByVal TotalApl As Global.System.Nullable(Of Decimal), ByVal Vo As Global.System.Nullable(Of Decimal), ByVal Da As Global.System.Nullable(Of Decimal), ByVal Vi As Global.System.Nullable(Of Decimal), ByVal Life As Global.System.Nullable(Of Decimal), ByVal Voice As String, ByVal SoloVer As String, ByVal Special As String, ByVal SupTotalApl As Global.System.Nullable(Of Decimal), ByVal SupVo As Global.System.Nullable(Of Decimal), ByVal SupDa As Global.System.Nullable(Of Decimal), ByVal SupVi As Global.System.Nullable(Of Decimal), ByVal SupTotalGr As Global.System.Nullable(Of Decimal), ByVal SupVoGr As Global.System.Nullable(Of Decimal), ByVal SupDaGr As Global.System.Nullable(Of Decimal), ByVal SupViGr As Global.System.Nullable(Of Decimal), ByVal Backup1 As String, ByVal Backup2 As String, ByVal Backup3 As String) As Integer
            If (Dummy1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Dummy1,String)
            End If
            If (Dummy2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Dummy2,String)
            End If
            If (SearchName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SearchName,String)
            End If
            If (Rarity Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Rarity,String)
            End If
            If (NickName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(NickName,String)
            End If
            If (IdolName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(IdolName,String)
            End If
            If (IdolType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(IdolType,String)
            End If
            If (IdolNum.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(IdolNum.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AblLv.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(AblLv.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (RevTotalApl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(RevTotalApl.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (RevVo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(RevVo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (RevDa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(RevDa.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (RevVi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(RevVi.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (RevLife.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(RevLife.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (SklType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(SklType,String)
            End If
            If (SklTgt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(SklTgt,String)
            End If
            If (SklEff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SklEff.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (AblInt.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(AblInt.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (AblRate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(AblRate,String)
            End If
            If (AblDur Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(AblDur,String)
            End If
            If (AblTgt Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(AblTgt,String)
            End If
            If (AblEff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(AblEff.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (TotalApl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(TotalApl.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Vo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(Vo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Da.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(Da.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Vi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Vi.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Life.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Life.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Voice Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Voice,String)
            End If
            If (SoloVer Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(SoloVer,String)
            End If
            If (Special Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Special,String)
            End If
            If (SupTotalApl.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(SupTotalApl.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SupVo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(SupVo.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SupDa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(SupDa.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SupVi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(SupVi.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SupTotalGr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(SupTotalGr.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SupVoGr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(SupVoGr.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SupDaGr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(SupDaGr.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SupViGr.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(SupViGr.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Backup1 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(Backup1,String)
            End If
            If (Backup2 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(Backup2,String)
            End If
            If (Backup3 Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Backup3,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Dummy1 As String, ByVal Dummy2 As String, ByVal SearchName As String, ByVal Rarity As String, ByVal NickName As String, ByVal IdolName As String, ByVal IdolType As String, ByVal IdolNum As Global.System.Nullable(Of Decimal), ByVal AblLv As Global.System.Nullable(Of Decimal), ByVal RevTotalApl As Global.System.Nullable(Of Decimal), ByVal RevVo As Global.System.Nullable(Of Decimal), ByVal RevDa As Global.System.Nullable(Of Decimal), ByVal RevVi As Global.System.Nullable(Of Decimal), ByVal RevLife As Global.System.Nullable(Of Decimal), ByVal SklType As String, ByVal SklTgt As String, ByVal SklEff As Global.System.Nullable(Of Decimal), ByVal AblInt As Global.System.Nullable(Of Decimal), ByVal AblRate As String, ByVal AblDur As String, ByVal AblTgt As String, ByVal AblEff As Global.System.Nullable(Of Decimal), ByVal TotalApl As Global.System.Nullable(Of Decimal), ByVal Vo As Global.System.Nullable(Of Decimal), ByVal Da As Global.System.Nullable(Of Decimal), ByVal Vi As Global.System.Nullable(Of Decimal), ByVal Life As Global.System.Nullable(Of Decimal), ByVal Voice As String, ByVal SoloVer As String, ByVal Special As String, ByVal SupTotalApl As Global.System.Nullable(Of Decimal), ByVal SupVo As Global.System.Nullable(Of Decimal), ByVal SupDa As Global.System.Nullable(Of Decimal), ByVal SupVi As Global.System.Nullable(Of Decimal), ByVal SupTotalGr As Global.System.Nullable(Of Decimal), ByVal SupVoGr As Global.System.Nullable(Of Decimal), ByVal SupDaGr As Global.System.Nullable(Of Decimal), ByVal SupViGr As Global.System.Nullable(Of Decimal), ByVal Backup1 As String, ByVal Backup2 As String, ByVal Backup3 As String, ByVal Original_Dummy1 As String, ByVal Original_Dummy2 As String, ByVal Original_SearchName As String, ByVal Original_Rarity As String, ByVal Original_NickName As String, ByVal Original_IdolName As String, ByVal Original_IdolType As String, ByVal Original_IdolNum As Global.System.Nullable(Of Decimal), ByVal Original_AblLv As Global.System.Nullable(Of Decimal), ByVal Original_RevTotalApl As Global.System.Nullable(Of Decimal), ByVal Original_RevVo As Global.System.Nullable(Of Decimal), ByVal Original_RevDa As Global.System.Nullable(Of Decimal), ByVal Original_RevVi As Global.System.Nullable(Of Decimal), ByVal Original_RevLife As Global.System.Nullable(Of Decimal), ByVal Original_SklType As String, ByVal Original_SklTgt As String, ByVal Original_SklEff As Global.System.Nullable(Of Decimal), ByVal Original_AblInt As Global.System.Nullable(Of Decimal), ByVal Original_AblRate As String, ByVal Original_AblDur As String, ByVal Original_AblTgt As String, ByVal Original_AblEff As Global.System.Nullable(Of Decimal), ByVal Original_TotalApl As Global.System.Nullable(Of Decimal), ByVal Original_Vo As Global.System.Nullable(Of Decimal), ByVal Original_Da As Global.System.Nullable(Of Decimal), ByVal Original_Vi As Global.System.Nullable(Of Decimal), ByVal Original_Life As Global.System.Nullable(Of Decimal), ByVal Original_Voice As String, ByVal Original_SoloVer As String, ByVal Original_Special As String, ByVal Original_SupTotalApl As Global.System.Nullable(Of Decimal), ByVal Original_SupVo As Global.System.Nullable(Of Decimal), ByVal Original_SupDa As Global.System.Nullable(Of Decimal), ByVal Original_SupVi As Global.System.Nullable(Of Decimal), ByVal Original_SupTotalGr As Global.System.Nullable(Of Decimal), ByVal Original_SupVoGr As Global.System.Nullable(Of Decimal), ByVal Original_SupDaGr As Global.System.Nullable(Of Decimal), ByVal Original_SupViGr As Global.System.Nullable(Of Decimal), ByVal Original_Backup1 As String, ByVal Original_Backup2 As String, ByVal Original_Backup3 As String) As Integer
            If (Dummy1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Dummy1,String)
            End If
            If (Dummy2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Dummy2,String)
            End If
            If (SearchName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SearchName,String)
            End If
            If (Rarity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Rarity,String)
            End If
            If (NickName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(NickName,String)
            End If
            If (IdolName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(IdolName,String)
            End If
            If (IdolType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(IdolType,String)
            End If
            If (IdolNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(IdolNum.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (AblLv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(AblLv.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (RevTotalApl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(RevTotalApl.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (RevVo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(RevVo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (RevDa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(RevDa.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (RevVi.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(RevVi.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (RevLife.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(RevLife.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (SklType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(SklType,String)
            End If
            If (SklTgt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SklTgt,String)
            End If
            If (SklEff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SklEff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (AblInt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(AblInt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (AblRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(AblRate,String)
            End If
            If (AblDur Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(AblDur,String)
            End If
            If (AblTgt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(AblTgt,String)
            End If
            If (AblEff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(AblEff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (TotalApl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(TotalApl.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Vo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Vo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Da.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Da.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Vi.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Vi.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Life.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Life.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Voice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Voice,String)
            End If
            If (SoloVer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(SoloVer,String)
            End If
            If (Special Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Special,String)
            End If
            If (SupTotalApl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(SupTotalApl.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (SupVo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(SupVo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (SupDa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(SupDa.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (SupVi.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(SupVi.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (SupTotalGr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(SupTotalGr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (SupVoGr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(SupVoGr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (SupDaGr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(SupDaGr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (SupViGr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(SupViGr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Backup1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Backup1,String)
            End If
            If (Backup2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Backup2,String)
            End If
            If (Backup3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Backup3,String)
            End If
            If (Original_Dummy1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Dummy1,String)
            End If
            If (Original_Dummy2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Dummy2,String)
            End If
            If (Original_SearchName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_SearchName,String)
            End If
            If (Original_Rarity Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Rarity,String)
            End If
            If (Original_NickName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_NickName,String)
            End If
            If (Original_IdolName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_IdolName,String)
            End If
            If (Original_IdolType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_IdolType,String)
            End If
            If (Original_IdolNum.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_IdolNum.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (Original_AblLv.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_AblLv.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (Original_RevTotalApl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_RevTotalApl.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (Original_RevVo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_RevVo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (Original_RevDa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_RevDa.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (Original_RevVi.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_RevVi.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (Original_RevLife.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_RevLife.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (Original_SklType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_SklType,String)
            End If
            If (Original_SklTgt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_SklTgt,String)
            End If
            If (Original_SklEff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_SklEff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (Original_AblInt.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_AblInt.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (Original_AblRate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_AblRate,String)
            End If
            If (Original_AblDur Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_AblDur,String)
            End If
            If (Original_AblTgt Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_AblTgt,String)
            End If
            If (Original_AblEff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_AblEff.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (Original_TotalApl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_TotalApl.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (Original_Vo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Vo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (Original_Da.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Da.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (Original_Vi.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Vi.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (Original_Life.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Life.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (Original_Voice Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Voice,String)
            End If
            If (Original_SoloVer Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_SoloVer,String)
            End If
            If (Original_Special Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Special,String)
            End If
            If (Original_SupTotalApl.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_SupTotalApl.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (Original_SupVo.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_SupVo.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (Original_SupDa.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_SupDa.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (Original_SupVi.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_SupVi.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (Original_SupTotalGr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_SupTotalGr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (Original_SupVoGr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_SupVoGr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (Original_SupDaGr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_SupDaGr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (Original_SupViGr.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_SupViGr.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (Original_Backup1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Backup1,String)
            End If
            If (Original_Backup2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Backup2,String)
            End If
            If (Original_Backup3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(Original_Backup3,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Dummy1 As String, ByVal Dummy2 As String, ByVal Rarity As String, ByVal NickName As String, ByVal IdolName As String, ByVal IdolType As String, ByVal IdolNum As Global.System.Nullable(Of Decimal), ByVal AblLv As Global.System.Nullable(Of Decimal), ByVal RevTotalApl As Global.System.Nullable(Of Decimal), ByVal RevVo As Global.System.Nullable(Of Decimal), ByVal RevDa As Global.System.Nullable(Of Decimal), ByVal RevVi As Global.System.Nullable(Of Decimal), ByVal RevLife As Global.System.Nullable(Of Decimal), ByVal SklType As String, ByVal SklTgt As String, ByVal SklEff As Global.System.Nullable(Of Decimal), ByVal AblInt As Global.System.Nullable(Of Decimal), ByVal AblRate As String, ByVal AblDur As String, ByVal AblTgt As String, ByVal AblEff As Global.System.Nullable(Of Decimal), ByVal TotalApl As Global.System.Nullable(Of Decimal), ByVal Vo As Global.System.Nullable(Of Decimal), ByVal Da As Global.System.Nullable(Of Decimal), ByVal Vi As Global.System.Nullable(Of Decimal), ByVal Life As Global.System.Nullable(Of Decimal), ByVal Voice As String, ByVal SoloVer As String, ByVal Special As String, ByVal SupTotalApl As Global.System.Nullable(Of Decimal), ByVal SupVo As Global.System.Nullable(Of Decimal), ByVal SupDa As Global.System.Nullable(Of Decimal), ByVal SupVi As Global.System.Nullable(Of Decimal), ByVal SupTotalGr As Global.System.Nullable(Of Decimal), ByVal SupVoGr As Global.System.Nullable(Of Decimal), ByVal SupDaGr As Global.System.Nullable(Of Decimal), ByVal SupViGr As Global.System.Nullable(Of Decimal), ByVal Backup1 As String, ByVal Backup2 As String, ByVal Backup3 As String, ByVal Original_Dummy1 As String, ByVal Original_Dummy2 As String, ByVal Original_SearchName As String, ByVal Original_Rarity As String, ByVal Original_NickName As String, ByVal Original_IdolName As String, ByVal Original_IdolType As String, ByVal Original_IdolNum As Global.System.Nullable(Of Decimal), ByVal Original_AblLv As Global.System.Nullable(Of Decimal), ByVal Original_RevTotalApl As Global.System.Nullable(Of Decimal), ByVal Original_RevVo As Global.System.Nullable(Of Decimal), ByVal Original_RevDa As Global.System.Nullable(Of Decimal), ByVal Original_RevVi As Global.System.Nullable(Of Decimal), ByVal Original_RevLife As Global.System.Nullable(Of Decimal), ByVal Original_SklType As String, ByVal Original_SklTgt As String, ByVal Original_SklEff As Global.System.Nullable(Of Decimal), ByVal Original_AblInt As Global.System.Nullable(Of Decimal), ByVal Original_AblRate As String, ByVal Original_AblDur As String, ByVal Original_AblTgt As String, ByVal Original_AblEff As Global.System.Nullable(Of Decimal), ByVal Original_TotalApl As Global.System.Nullable(Of Decimal), ByVal Original_Vo As Global.System.Nullable(Of Decimal), ByVal Original_Da As Global.System.Nullable(Of Decimal), ByVal Original_Vi As Global.System.Nullable(Of Decimal), ByVal Original_Life As Global.System.Nullable(Of Decimal), ByVal Original_Voice As String, ByVal Original_SoloVer As String, ByVal Original_Special As String, ByVal Original_SupTotalApl As Global.System.Nullable(Of Decimal), ByVal Original_SupVo As Global.System.Nullable(Of Decimal), ByVal Original_SupDa As Global.System.Nullable(Of Decimal), ByVal Original_SupVi As Global.System.Nullable(Of Decimal), ByVal Original_SupTotalGr As Global.System.Nullable(Of Decimal), ByVal Original_SupVoGr As Global.System.Nullable(Of Decimal), ByVal Original_SupDaGr As Global.System.Nullable(Of Decimal), ByVal Original_SupViGr As Global.System.Nullable(Of Decimal), ByVal Original_Backup1 As String, ByVal Original_Backup2 As String, ByVal Original_Backup3 As String) As Integer
            Return Me.Update(Dummy1, Dummy2, Original_SearchName, Rarity, NickName, IdolName, IdolType, IdolNum, AblLv, RevTotalApl, RevVo, RevDa, RevVi, RevLife, SklType, SklTgt, SklEff, AblInt, AblRate, AblDur, AblTgt, AblEff, TotalApl, Vo, Da, Vi, Life, Voice, SoloVer, Special, SupTotalApl, SupVo, SupDa, SupVi, SupTotalGr, SupVoGr, SupDaGr, SupViGr, Backup1, Backup2, Backup3, Original_Dummy1, Original_Dummy2, Original_SearchName, Original_Rarity, Original_NickName, Original_IdolName, Original_IdolType, Original_IdolNum, Original_AblLv, Original_RevTotalApl, Original_RevVo, Original_RevDa, Original_RevVi, Original_RevLife, Original_SklType, Original_SklTgt, Original_SklEff, Original_AblInt, Original_AblRate, Original_AblDur, Original_AblTgt, Original_AblEff, Original_TotalApl, Original_Vo, Original_Da, Original_Vi, Original_Life, Original_Voice, Original_SoloVer, Original_Special, Original_SupTotalApl, Original_SupVo, Original_SupDa, Original_SupVi, Original_SupTotalGr, Original_SupVoGr, Original_SupDaGr, Original_SupViGr, Original_Backup1, Original_Backup2, Original_Backup3)
        End Function
    End Class
    
End Namespace
