Partial Public Class WELVINIADataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCAxis2() As PCAxis2DataTable
        Get
            Return Me.tablePCAxis2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCAxis2Inputs() As PCAxis2InputsDataTable
        Get
            Return Me.tablePCAxis2Inputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCAxis2Outputs() As PCAxis2OutputsDataTable
        Get
            Return Me.tablePCAxis2Outputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCAxis2Parameters() As PCAxis2ParametersDataTable
        Get
            Return Me.tablePCAxis2Parameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCDescriptionRegisters() As PCDescriptionRegistersDataTable
        Get
            Return Me.tablePCDescriptionRegisters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCGenericInputs() As PCGenericInputsDataTable
        Get
            Return Me.tablePCGenericInputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCGenericOutputs() As PCGenericOutputsDataTable
        Get
            Return Me.tablePCGenericOutputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCGenericParameters() As PCGenericParametersDataTable
        Get
            Return Me.tablePCGenericParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCInput_Function() As PCInput_FunctionDataTable
        Get
            Return Me.tablePCInput_Function
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCScope() As PCScopeDataTable
        Get
            Return Me.tablePCScope
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCDeviceParameters() As PCDeviceParametersDataTable
        Get
            Return Me.tablePCDeviceParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetScope() As DuetScopeDataTable
        Get
            Return Me.tableDuetScope
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As WELVINIADataSet = CType(MyBase.Clone,WELVINIADataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("WELVINIAGenericOutputs")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAGenericOutputsDataTable(ds.Tables("WELVINIAGenericOutputs")))
            End If
            If (Not (ds.Tables("WELVINIAAxis1Outputs")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAAxis1OutputsDataTable(ds.Tables("WELVINIAAxis1Outputs")))
            End If
            If (Not (ds.Tables("WELVINIAAxis2Outputs")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAAxis2OutputsDataTable(ds.Tables("WELVINIAAxis2Outputs")))
            End If
            If (Not (ds.Tables("WELVINIAAxis1Parameter")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAAxis1ParameterDataTable(ds.Tables("WELVINIAAxis1Parameter")))
            End If
            If (Not (ds.Tables("WELVINIAAxis2Parameters")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAAxis2ParametersDataTable(ds.Tables("WELVINIAAxis2Parameters")))
            End If
            If (Not (ds.Tables("WELVINIADeviceParameters")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIADeviceParametersDataTable(ds.Tables("WELVINIADeviceParameters")))
            End If
            If (Not (ds.Tables("WELVINIAAxis1Inputs")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAAxis1InputsDataTable(ds.Tables("WELVINIAAxis1Inputs")))
            End If
            If (Not (ds.Tables("WELVINIAAxis2Inputs")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAAxis2InputsDataTable(ds.Tables("WELVINIAAxis2Inputs")))
            End If
            If (Not (ds.Tables("WELVINIAGenericInputs")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAGenericInputsDataTable(ds.Tables("WELVINIAGenericInputs")))
            End If
            If (Not (ds.Tables("WELVINIAScope")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAScopeDataTable(ds.Tables("WELVINIAScope")))
            End If
            If (Not (ds.Tables("WELVINIAInput_Function")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAInput_FunctionDataTable(ds.Tables("WELVINIAInput_Function")))
            End If
            If (Not (ds.Tables("WELVINIAAxis1")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAAxis1DataTable(ds.Tables("WELVINIAAxis1")))
            End If
            If (Not (ds.Tables("WELVINIAAxis2")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAAxis2DataTable(ds.Tables("WELVINIAAxis2")))
            End If
            If (Not (ds.Tables("WELVINIAGenericParameters")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIAGenericParametersDataTable(ds.Tables("WELVINIAGenericParameters")))
            End If
            If (Not (ds.Tables("WELVINIADescriptionRegisters")) Is Nothing) Then
                MyBase.Tables.Add(New WELVINIADescriptionRegistersDataTable(ds.Tables("WELVINIADescriptionRegisters")))
            End If
            If (Not (ds.Tables("DuetAxis1")) Is Nothing) Then
                MyBase.Tables.Add(New DuetAxis1DataTable(ds.Tables("DuetAxis1")))
            End If
            If (Not (ds.Tables("DuetAxis1Inputs")) Is Nothing) Then
                MyBase.Tables.Add(New DuetAxis1InputsDataTable(ds.Tables("DuetAxis1Inputs")))
            End If
            If (Not (ds.Tables("DuetAxis1Outputs")) Is Nothing) Then
                MyBase.Tables.Add(New DuetAxis1OutputsDataTable(ds.Tables("DuetAxis1Outputs")))
            End If
            If (Not (ds.Tables("DuetAxis1Parameters")) Is Nothing) Then
                MyBase.Tables.Add(New DuetAxis1ParametersDataTable(ds.Tables("DuetAxis1Parameters")))
            End If
            If (Not (ds.Tables("DuetDescriptionRegisters")) Is Nothing) Then
                MyBase.Tables.Add(New DuetDescriptionRegistersDataTable(ds.Tables("DuetDescriptionRegisters")))
            End If
            If (Not (ds.Tables("DuetGenericParameters")) Is Nothing) Then
                MyBase.Tables.Add(New DuetGenericParametersDataTable(ds.Tables("DuetGenericParameters")))
            End If
            If (Not (ds.Tables("DuetGenInputs")) Is Nothing) Then
                MyBase.Tables.Add(New DuetGenInputsDataTable(ds.Tables("DuetGenInputs")))
            End If
            If (Not (ds.Tables("DuetGenOutputs")) Is Nothing) Then
                MyBase.Tables.Add(New DuetGenOutputsDataTable(ds.Tables("DuetGenOutputs")))
            End If
            If (Not (ds.Tables("DuetGenParameters")) Is Nothing) Then
                MyBase.Tables.Add(New DuetGenParametersDataTable(ds.Tables("DuetGenParameters")))
            End If
            If (Not (ds.Tables("DuetScopeInOut")) Is Nothing) Then
                MyBase.Tables.Add(New DuetScopeInOutDataTable(ds.Tables("DuetScopeInOut")))
            End If
            If (Not (ds.Tables("DuetInput_Function")) Is Nothing) Then
                MyBase.Tables.Add(New DuetInput_FunctionDataTable(ds.Tables("DuetInput_Function")))
            End If
            If (Not (ds.Tables("PCAxis1")) Is Nothing) Then
                MyBase.Tables.Add(New PCAxis1DataTable(ds.Tables("PCAxis1")))
            End If
            If (Not (ds.Tables("PCAxis1Inputs")) Is Nothing) Then
                MyBase.Tables.Add(New PCAxis1InputsDataTable(ds.Tables("PCAxis1Inputs")))
            End If
            If (Not (ds.Tables("PCAxis1Outputs")) Is Nothing) Then
                MyBase.Tables.Add(New PCAxis1OutputsDataTable(ds.Tables("PCAxis1Outputs")))
            End If
            If (Not (ds.Tables("PCAxis1Parameter")) Is Nothing) Then
                MyBase.Tables.Add(New PCAxis1ParameterDataTable(ds.Tables("PCAxis1Parameter")))
            End If
            If (Not (ds.Tables("PCAxis2")) Is Nothing) Then
                MyBase.Tables.Add(New PCAxis2DataTable(ds.Tables("PCAxis2")))
            End If
            If (Not (ds.Tables("PCAxis2Inputs")) Is Nothing) Then
                MyBase.Tables.Add(New PCAxis2InputsDataTable(ds.Tables("PCAxis2Inputs")))
            End If
            If (Not (ds.Tables("PCAxis2Outputs")) Is Nothing) Then
                MyBase.Tables.Add(New PCAxis2OutputsDataTable(ds.Tables("PCAxis2Outputs")))
            End If
            If (Not (ds.Tables("PCAxis2Parameters")) Is Nothing) Then
                MyBase.Tables.Add(New PCAxis2ParametersDataTable(ds.Tables("PCAxis2Parameters")))
            End If
            If (Not (ds.Tables("PCDescriptionRegisters")) Is Nothing) Then
                MyBase.Tables.Add(New PCDescriptionRegistersDataTable(ds.Tables("PCDescriptionRegisters")))
            End If
            If (Not (ds.Tables("PCGenericInputs")) Is Nothing) Then
                MyBase.Tables.Add(New PCGenericInputsDataTable(ds.Tables("PCGenericInputs")))
            End If
            If (Not (ds.Tables("PCGenericOutputs")) Is Nothing) Then
                MyBase.Tables.Add(New PCGenericOutputsDataTable(ds.Tables("PCGenericOutputs")))
            End If
            If (Not (ds.Tables("PCGenericParameters")) Is Nothing) Then
                MyBase.Tables.Add(New PCGenericParametersDataTable(ds.Tables("PCGenericParameters")))
            End If
            If (Not (ds.Tables("PCInput_Function")) Is Nothing) Then
                MyBase.Tables.Add(New PCInput_FunctionDataTable(ds.Tables("PCInput_Function")))
            End If
            If (Not (ds.Tables("PCScope")) Is Nothing) Then
                MyBase.Tables.Add(New PCScopeDataTable(ds.Tables("PCScope")))
            End If
            If (Not (ds.Tables("PCDeviceParameters")) Is Nothing) Then
                MyBase.Tables.Add(New PCDeviceParametersDataTable(ds.Tables("PCDeviceParameters")))
            End If
            If (Not (ds.Tables("DuetScope")) Is Nothing) Then
                MyBase.Tables.Add(New DuetScopeDataTable(ds.Tables("DuetScope")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableWELVINIAGenericOutputs = CType(MyBase.Tables("WELVINIAGenericOutputs"),WELVINIAGenericOutputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAGenericOutputs) Is Nothing) Then
                Me.tableWELVINIAGenericOutputs.InitVars
            End If
        End If
        Me.tableWELVINIAAxis1Outputs = CType(MyBase.Tables("WELVINIAAxis1Outputs"),WELVINIAAxis1OutputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAAxis1Outputs) Is Nothing) Then
                Me.tableWELVINIAAxis1Outputs.InitVars
            End If
        End If
        Me.tableWELVINIAAxis2Outputs = CType(MyBase.Tables("WELVINIAAxis2Outputs"),WELVINIAAxis2OutputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAAxis2Outputs) Is Nothing) Then
                Me.tableWELVINIAAxis2Outputs.InitVars
            End If
        End If
        Me.tableWELVINIAAxis1Parameter = CType(MyBase.Tables("WELVINIAAxis1Parameter"),WELVINIAAxis1ParameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAAxis1Parameter) Is Nothing) Then
                Me.tableWELVINIAAxis1Parameter.InitVars
            End If
        End If
        Me.tableWELVINIAAxis2Parameters = CType(MyBase.Tables("WELVINIAAxis2Parameters"),WELVINIAAxis2ParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAAxis2Parameters) Is Nothing) Then
                Me.tableWELVINIAAxis2Parameters.InitVars
            End If
        End If
        Me.tableWELVINIADeviceParameters = CType(MyBase.Tables("WELVINIADeviceParameters"),WELVINIADeviceParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIADeviceParameters) Is Nothing) Then
                Me.tableWELVINIADeviceParameters.InitVars
            End If
        End If
        Me.tableWELVINIAAxis1Inputs = CType(MyBase.Tables("WELVINIAAxis1Inputs"),WELVINIAAxis1InputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAAxis1Inputs) Is Nothing) Then
                Me.tableWELVINIAAxis1Inputs.InitVars
            End If
        End If
        Me.tableWELVINIAAxis2Inputs = CType(MyBase.Tables("WELVINIAAxis2Inputs"),WELVINIAAxis2InputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAAxis2Inputs) Is Nothing) Then
                Me.tableWELVINIAAxis2Inputs.InitVars
            End If
        End If
        Me.tableWELVINIAGenericInputs = CType(MyBase.Tables("WELVINIAGenericInputs"),WELVINIAGenericInputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAGenericInputs) Is Nothing) Then
                Me.tableWELVINIAGenericInputs.InitVars
            End If
        End If
        Me.tableWELVINIAScope = CType(MyBase.Tables("WELVINIAScope"),WELVINIAScopeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAScope) Is Nothing) Then
                Me.tableWELVINIAScope.InitVars
            End If
        End If
        Me.tableWELVINIAInput_Function = CType(MyBase.Tables("WELVINIAInput_Function"),WELVINIAInput_FunctionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAInput_Function) Is Nothing) Then
                Me.tableWELVINIAInput_Function.InitVars
            End If
        End If
        Me.tableWELVINIAAxis1 = CType(MyBase.Tables("WELVINIAAxis1"),WELVINIAAxis1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAAxis1) Is Nothing) Then
                Me.tableWELVINIAAxis1.InitVars
            End If
        End If
        Me.tableWELVINIAAxis2 = CType(MyBase.Tables("WELVINIAAxis2"),WELVINIAAxis2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAAxis2) Is Nothing) Then
                Me.tableWELVINIAAxis2.InitVars
            End If
        End If
        Me.tableWELVINIAGenericParameters = CType(MyBase.Tables("WELVINIAGenericParameters"),WELVINIAGenericParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIAGenericParameters) Is Nothing) Then
                Me.tableWELVINIAGenericParameters.InitVars
            End If
        End If
        Me.tableWELVINIADescriptionRegisters = CType(MyBase.Tables("WELVINIADescriptionRegisters"),WELVINIADescriptionRegistersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableWELVINIADescriptionRegisters) Is Nothing) Then
                Me.tableWELVINIADescriptionRegisters.InitVars
            End If
        End If
        Me.tableDuetAxis1 = CType(MyBase.Tables("DuetAxis1"),DuetAxis1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetAxis1) Is Nothing) Then
                Me.tableDuetAxis1.InitVars
            End If
        End If
        Me.tableDuetAxis1Inputs = CType(MyBase.Tables("DuetAxis1Inputs"),DuetAxis1InputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetAxis1Inputs) Is Nothing) Then
                Me.tableDuetAxis1Inputs.InitVars
            End If
        End If
        Me.tableDuetAxis1Outputs = CType(MyBase.Tables("DuetAxis1Outputs"),DuetAxis1OutputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetAxis1Outputs) Is Nothing) Then
                Me.tableDuetAxis1Outputs.InitVars
            End If
        End If
        Me.tableDuetAxis1Parameters = CType(MyBase.Tables("DuetAxis1Parameters"),DuetAxis1ParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetAxis1Parameters) Is Nothing) Then
                Me.tableDuetAxis1Parameters.InitVars
            End If
        End If
        Me.tableDuetDescriptionRegisters = CType(MyBase.Tables("DuetDescriptionRegisters"),DuetDescriptionRegistersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetDescriptionRegisters) Is Nothing) Then
                Me.tableDuetDescriptionRegisters.InitVars
            End If
        End If
        Me.tableDuetGenericParameters = CType(MyBase.Tables("DuetGenericParameters"),DuetGenericParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetGenericParameters) Is Nothing) Then
                Me.tableDuetGenericParameters.InitVars
            End If
        End If
        Me.tableDuetGenInputs = CType(MyBase.Tables("DuetGenInputs"),DuetGenInputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetGenInputs) Is Nothing) Then
                Me.tableDuetGenInputs.InitVars
            End If
        End If
        Me.tableDuetGenOutputs = CType(MyBase.Tables("DuetGenOutputs"),DuetGenOutputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetGenOutputs) Is Nothing) Then
                Me.tableDuetGenOutputs.InitVars
            End If
        End If
        Me.tableDuetGenParameters = CType(MyBase.Tables("DuetGenParameters"),DuetGenParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetGenParameters) Is Nothing) Then
                Me.tableDuetGenParameters.InitVars
            End If
        End If
        Me.tableDuetScopeInOut = CType(MyBase.Tables("DuetScopeInOut"),DuetScopeInOutDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetScopeInOut) Is Nothing) Then
                Me.tableDuetScopeInOut.InitVars
            End If
        End If
        Me.tableDuetInput_Function = CType(MyBase.Tables("DuetInput_Function"),DuetInput_FunctionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetInput_Function) Is Nothing) Then
                Me.tableDuetInput_Function.InitVars
            End If
        End If
        Me.tablePCAxis1 = CType(MyBase.Tables("PCAxis1"),PCAxis1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCAxis1) Is Nothing) Then
                Me.tablePCAxis1.InitVars
            End If
        End If
        Me.tablePCAxis1Inputs = CType(MyBase.Tables("PCAxis1Inputs"),PCAxis1InputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCAxis1Inputs) Is Nothing) Then
                Me.tablePCAxis1Inputs.InitVars
            End If
        End If
        Me.tablePCAxis1Outputs = CType(MyBase.Tables("PCAxis1Outputs"),PCAxis1OutputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCAxis1Outputs) Is Nothing) Then
                Me.tablePCAxis1Outputs.InitVars
            End If
        End If
        Me.tablePCAxis1Parameter = CType(MyBase.Tables("PCAxis1Parameter"),PCAxis1ParameterDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCAxis1Parameter) Is Nothing) Then
                Me.tablePCAxis1Parameter.InitVars
            End If
        End If
        Me.tablePCAxis2 = CType(MyBase.Tables("PCAxis2"),PCAxis2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCAxis2) Is Nothing) Then
                Me.tablePCAxis2.InitVars
            End If
        End If
        Me.tablePCAxis2Inputs = CType(MyBase.Tables("PCAxis2Inputs"),PCAxis2InputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCAxis2Inputs) Is Nothing) Then
                Me.tablePCAxis2Inputs.InitVars
            End If
        End If
        Me.tablePCAxis2Outputs = CType(MyBase.Tables("PCAxis2Outputs"),PCAxis2OutputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCAxis2Outputs) Is Nothing) Then
                Me.tablePCAxis2Outputs.InitVars
            End If
        End If
        Me.tablePCAxis2Parameters = CType(MyBase.Tables("PCAxis2Parameters"),PCAxis2ParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCAxis2Parameters) Is Nothing) Then
                Me.tablePCAxis2Parameters.InitVars
            End If
        End If
        Me.tablePCDescriptionRegisters = CType(MyBase.Tables("PCDescriptionRegisters"),PCDescriptionRegistersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCDescriptionRegisters) Is Nothing) Then
                Me.tablePCDescriptionRegisters.InitVars
            End If
        End If
        Me.tablePCGenericInputs = CType(MyBase.Tables("PCGenericInputs"),PCGenericInputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCGenericInputs) Is Nothing) Then
                Me.tablePCGenericInputs.InitVars
            End If
        End If
        Me.tablePCGenericOutputs = CType(MyBase.Tables("PCGenericOutputs"),PCGenericOutputsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCGenericOutputs) Is Nothing) Then
                Me.tablePCGenericOutputs.InitVars
            End If
        End If
        Me.tablePCGenericParameters = CType(MyBase.Tables("PCGenericParameters"),PCGenericParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCGenericParameters) Is Nothing) Then
                Me.tablePCGenericParameters.InitVars
            End If
        End If
        Me.tablePCInput_Function = CType(MyBase.Tables("PCInput_Function"),PCInput_FunctionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCInput_Function) Is Nothing) Then
                Me.tablePCInput_Function.InitVars
            End If
        End If
        Me.tablePCScope = CType(MyBase.Tables("PCScope"),PCScopeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCScope) Is Nothing) Then
                Me.tablePCScope.InitVars
            End If
        End If
        Me.tablePCDeviceParameters = CType(MyBase.Tables("PCDeviceParameters"),PCDeviceParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePCDeviceParameters) Is Nothing) Then
                Me.tablePCDeviceParameters.InitVars
            End If
        End If
        Me.tableDuetScope = CType(MyBase.Tables("DuetScope"),DuetScopeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDuetScope) Is Nothing) Then
                Me.tableDuetScope.InitVars
            End If
        End If
    End Sub
    
End Class
