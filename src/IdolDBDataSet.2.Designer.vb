Option Strict Off
Option Explicit On

Partial Public Class IdolDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class IdolListDataTable
        Inherits Global.System.Data.TypedTableBase(Of IdolListRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ViColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LifeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLife
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SoloVerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSoloVer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SpecialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupTotalAplColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupTotalApl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupVoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupVo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupDaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupDa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupViColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupVi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupTotalGrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupTotalGr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupVoGrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupVoGr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupDaGrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupDaGr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SupViGrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupViGr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Backup1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackup1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Backup2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackup2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Backup3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBackup3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As IdolListRow
            Get
                Return CType(Me.Rows(index),IdolListRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddIdolListRow(ByVal row As IdolListRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddIdolListRow( _
                    ByVal Dummy1 As String,  _
                    ByVal Dummy2 As String,  _
                    ByVal SearchName As String,  _
                    ByVal Rarity As String,  _
                    ByVal NickName As String,  _
                    ByVal IdolName As String,  _
                    ByVal IdolType As String,  _
                    ByVal IdolNum As Decimal,  _
                    ByVal AblLv As Decimal,  _
                    ByVal RevTotalApl As Decimal,  _
                    ByVal RevVo As Decimal,  _
                    ByVal RevDa As Decimal,  _
                    ByVal RevVi As Decimal,  _
                    ByVal RevLife As Decimal,  _
                    ByVal SklType As String,  _
                    ByVal SklTgt As String,  _
                    ByVal SklEff As Decimal,  _
                    ByVal AblInt As Decimal,  _
                    ByVal AblRate As String,  _
                    ByVal AblDur As String,  _
                    ByVal AblTgt As String,  _
                    ByVal AblEff As Decimal,  _
                    ByVal TotalApl As Decimal,  _
                    ByVal Vo As Decimal,  _
                    ByVal Da As Decimal,  _
                    ByVal Vi As Decimal,  _
                    ByVal Life As Decimal,  _
                    ByVal Voice As String,  _
                    ByVal SoloVer As String,  _
                    ByVal Special As String,  _
                    ByVal SupTotalApl As Decimal,  _
                    ByVal SupVo As Decimal,  _
                    ByVal SupDa As Decimal,  _
                    ByVal SupVi As Decimal,  _
                    ByVal SupTotalGr As Decimal,  _
                    ByVal SupVoGr As Decimal,  _
                    ByVal SupDaGr As Decimal,  _
                    ByVal SupViGr As Decimal,  _
                    ByVal Backup1 As String,  _
                    ByVal Backup2 As String,  _
                    ByVal Backup3 As String) As IdolListRow
            Dim rowIdolListRow As IdolListRow = CType(Me.NewRow,IdolListRow)
            Dim columnValuesArray() As Object = New Object() {Dummy1, Dummy2, SearchName, Rarity, NickName, IdolName, IdolType, IdolNum, AblLv, RevTotalApl, RevVo, RevDa, RevVi, RevLife, SklType, SklTgt, SklEff, AblInt, AblRate, AblDur, AblTgt, AblEff, TotalApl, Vo, Da, Vi, Life, Voice, SoloVer, Special, SupTotalApl, SupVo, SupDa, SupVi, SupTotalGr, SupVoGr, SupDaGr, SupViGr, Backup1, Backup2, Backup3}
            rowIdolListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIdolListRow)
            Return rowIdolListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindBySearchName(ByVal SearchName As String) As IdolListRow
            Return CType(Me.Rows.Find(New Object() {SearchName}),IdolListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IdolListDataTable = CType(MyBase.Clone,IdolListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IdolListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDummy1 = MyBase.Columns("Dummy1")
            Me.columnDummy2 = MyBase.Columns("Dummy2")
            Me.columnSearchName = MyBase.Columns("SearchName")
            Me.columnRarity = MyBase.Columns("Rarity")
            Me.columnNickName = MyBase.Columns("NickName")
            Me.columnIdolName = MyBase.Columns("IdolName")
            Me.columnIdolType = MyBase.Columns("IdolType")
            Me.columnIdolNum = MyBase.Columns("IdolNum")
            Me.columnAblLv = MyBase.Columns("AblLv")
            Me.columnRevTotalApl = MyBase.Columns("RevTotalApl")
            Me.columnRevVo = MyBase.Columns("RevVo")
            Me.columnRevDa = MyBase.Columns("RevDa")
            Me.columnRevVi = MyBase.Columns("RevVi")
            Me.columnRevLife = MyBase.Columns("RevLife")
            Me.columnSklType = MyBase.Columns("SklType")
            Me.columnSklTgt = MyBase.Columns("SklTgt")
            Me.columnSklEff = MyBase.Columns("SklEff")
            Me.columnAblInt = MyBase.Columns("AblInt")
            Me.columnAblRate = MyBase.Columns("AblRate")
            Me.columnAblDur = MyBase.Columns("AblDur")
            Me.columnAblTgt = MyBase.Columns("AblTgt")
            Me.columnAblEff = MyBase.Columns("AblEff")
            Me.columnTotalApl = MyBase.Columns("TotalApl")
            Me.columnVo = MyBase.Columns("Vo")
            Me.columnDa = MyBase.Columns("Da")
            Me.columnVi = MyBase.Columns("Vi")
            Me.columnLife = MyBase.Columns("Life")
            Me.columnVoice = MyBase.Columns("Voice")
            Me.columnSoloVer = MyBase.Columns("SoloVer")
            Me.columnSpecial = MyBase.Columns("Special")
            Me.columnSupTotalApl = MyBase.Columns("SupTotalApl")
            Me.columnSupVo = MyBase.Columns("SupVo")
            Me.columnSupDa = MyBase.Columns("SupDa")
            Me.columnSupVi = MyBase.Columns("SupVi")
            Me.columnSupTotalGr = MyBase.Columns("SupTotalGr")
            Me.columnSupVoGr = MyBase.Columns("SupVoGr")
            Me.columnSupDaGr = MyBase.Columns("SupDaGr")
            Me.columnSupViGr = MyBase.Columns("SupViGr")
            Me.columnBackup1 = MyBase.Columns("Backup1")
            Me.columnBackup2 = MyBase.Columns("Backup2")
            Me.columnBackup3 = MyBase.Columns("Backup3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDummy1 = New Global.System.Data.DataColumn("Dummy1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDummy1)
            Me.columnDummy2 = New Global.System.Data.DataColumn("Dummy2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDummy2)
            Me.columnSearchName = New Global.System.Data.DataColumn("SearchName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSearchName)
            Me.columnRarity = New Global.System.Data.DataColumn("Rarity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRarity)
            Me.columnNickName = New Global.System.Data.DataColumn("NickName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNickName)
            Me.columnIdolName = New Global.System.Data.DataColumn("IdolName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdolName)
            Me.columnIdolType = New Global.System.Data.DataColumn("IdolType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdolType)
            Me.columnIdolNum = New Global.System.Data.DataColumn("IdolNum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdolNum)
            Me.columnAblLv = New Global.System.Data.DataColumn("AblLv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAblLv)
            Me.columnRevTotalApl = New Global.System.Data.DataColumn("RevTotalApl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevTotalApl)
            Me.columnRevVo = New Global.System.Data.DataColumn("RevVo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevVo)
            Me.columnRevDa = New Global.System.Data.DataColumn("RevDa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevDa)
            Me.columnRevVi = New Global.System.Data.DataColumn("RevVi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevVi)
            Me.columnRevLife = New Global.System.Data.DataColumn("RevLife", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevLife)
            Me.columnSklType = New Global.System.Data.DataColumn("SklType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSklType)
            Me.columnSklTgt = New Global.System.Data.DataColumn("SklTgt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSklTgt)
            Me.columnSklEff = New Global.System.Data.DataColumn("SklEff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSklEff)
            Me.columnAblInt = New Global.System.Data.DataColumn("AblInt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAblInt)
            Me.columnAblRate = New Global.System.Data.DataColumn("AblRate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAblRate)
            Me.columnAblDur = New Global.System.Data.DataColumn("AblDur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAblDur)
            Me.columnAblTgt = New Global.System.Data.DataColumn("AblTgt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAblTgt)
            Me.columnAblEff = New Global.System.Data.DataColumn("AblEff", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAblEff)
            Me.columnTotalApl = New Global.System.Data.DataColumn("TotalApl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalApl)
            Me.columnVo = New Global.System.Data.DataColumn("Vo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVo)
            Me.columnDa = New Global.System.Data.DataColumn("Da", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDa)
            Me.columnVi = New Global.System.Data.DataColumn("Vi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVi)
            Me.columnLife = New Global.System.Data.DataColumn("Life", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLife)
            Me.columnVoice = New Global.System.Data.DataColumn("Voice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVoice)
            Me.columnSoloVer = New Global.System.Data.DataColumn("SoloVer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSoloVer)
            Me.columnSpecial = New Global.System.Data.DataColumn("Special", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecial)
            Me.columnSupTotalApl = New Global.System.Data.DataColumn("SupTotalApl", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupTotalApl)
            Me.columnSupVo = New Global.System.Data.DataColumn("SupVo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupVo)
            Me.columnSupDa = New Global.System.Data.DataColumn("SupDa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupDa)
            Me.columnSupVi = New Global.System.Data.DataColumn("SupVi", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupVi)
            Me.columnSupTotalGr = New Global.System.Data.DataColumn("SupTotalGr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupTotalGr)
            Me.columnSupVoGr = New Global.System.Data.DataColumn("SupVoGr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupVoGr)
            Me.columnSupDaGr = New Global.System.Data.DataColumn("SupDaGr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupDaGr)
            Me.columnSupViGr = New Global.System.Data.DataColumn("SupViGr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupViGr)
            Me.columnBackup1 = New Global.System.Data.DataColumn("Backup1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackup1)
            Me.columnBackup2 = New Global.System.Data.DataColumn("Backup2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackup2)
            Me.columnBackup3 = New Global.System.Data.DataColumn("Backup3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBackup3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSearchName}, true))
            Me.columnDummy1.MaxLength = 255
            Me.columnDummy2.MaxLength = 255
            Me.columnSearchName.AllowDBNull = false
            Me.columnSearchName.Unique = true
            Me.columnSearchName.MaxLength = 255
            Me.columnRarity.MaxLength = 255
            Me.columnNickName.MaxLength = 255
            Me.columnIdolName.MaxLength = 255
            Me.columnIdolType.MaxLength = 255
            Me.columnSklType.MaxLength = 255
            Me.columnSklTgt.MaxLength = 255
            Me.columnAblRate.MaxLength = 255
            Me.columnAblDur.MaxLength = 255
            Me.columnAblTgt.MaxLength = 255
            Me.columnVoice.MaxLength = 255
            Me.columnSoloVer.MaxLength = 255
            Me.columnSpecial.MaxLength = 255
            Me.columnBackup1.MaxLength = 255
            Me.columnBackup2.MaxLength = 255
            Me.columnBackup3.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewIdolListRow() As IdolListRow
            Return CType(Me.NewRow,IdolListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IdolListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IdolListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IdolListRowChanged(Me, New IdolListRowChangeEvent(CType(e.Row,IdolListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IdolListRowChanging(Me, New IdolListRowChangeEvent(CType(e.Row,IdolListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IdolListRowDeleted(Me, New IdolListRowChangeEvent(CType(e.Row,IdolListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IdolListRowDeleting(Me, New IdolListRowChangeEvent(CType(e.Row,IdolListRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveIdolListRow(ByVal row As IdolListRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As IdolDBDataSet = New IdolDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "IdolListDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
