<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("WELVINIADataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class WELVINIADataSet
    Inherits Global.System.Data.DataSet
    
    Private tableWELVINIAGenericOutputs As WELVINIAGenericOutputsDataTable
    
    Private tableWELVINIAAxis1Outputs As WELVINIAAxis1OutputsDataTable
    
    Private tableWELVINIAAxis2Outputs As WELVINIAAxis2OutputsDataTable
    
    Private tableWELVINIAAxis1Parameter As WELVINIAAxis1ParameterDataTable
    
    Private tableWELVINIAAxis2Parameters As WELVINIAAxis2ParametersDataTable
    
    Private tableWELVINIADeviceParameters As WELVINIADeviceParametersDataTable
    
    Private tableWELVINIAAxis1Inputs As WELVINIAAxis1InputsDataTable
    
    Private tableWELVINIAAxis2Inputs As WELVINIAAxis2InputsDataTable
    
    Private tableWELVINIAGenericInputs As WELVINIAGenericInputsDataTable
    
    Private tableWELVINIAScope As WELVINIAScopeDataTable
    
    Private tableWELVINIAInput_Function As WELVINIAInput_FunctionDataTable
    
    Private tableWELVINIAAxis1 As WELVINIAAxis1DataTable
    
    Private tableWELVINIAAxis2 As WELVINIAAxis2DataTable
    
    Private tableWELVINIAGenericParameters As WELVINIAGenericParametersDataTable
    
    Private tableWELVINIADescriptionRegisters As WELVINIADescriptionRegistersDataTable
    
    Private tableDuetAxis1 As DuetAxis1DataTable
    
    Private tableDuetAxis1Inputs As DuetAxis1InputsDataTable
    
    Private tableDuetAxis1Outputs As DuetAxis1OutputsDataTable
    
    Private tableDuetAxis1Parameters As DuetAxis1ParametersDataTable
    
    Private tableDuetDescriptionRegisters As DuetDescriptionRegistersDataTable
    
    Private tableDuetGenericParameters As DuetGenericParametersDataTable
    
    Private tableDuetGenInputs As DuetGenInputsDataTable
    
    Private tableDuetGenOutputs As DuetGenOutputsDataTable
    
    Private tableDuetGenParameters As DuetGenParametersDataTable
    
    Private tableDuetScopeInOut As DuetScopeInOutDataTable
    
    Private tableDuetInput_Function As DuetInput_FunctionDataTable
    
    Private tablePCAxis1 As PCAxis1DataTable
    
    Private tablePCAxis1Inputs As PCAxis1InputsDataTable
    
    Private tablePCAxis1Outputs As PCAxis1OutputsDataTable
    
    Private tablePCAxis1Parameter As PCAxis1ParameterDataTable
    
    Private tablePCAxis2 As PCAxis2DataTable
    
    Private tablePCAxis2Inputs As PCAxis2InputsDataTable
    
    Private tablePCAxis2Outputs As PCAxis2OutputsDataTable
    
    Private tablePCAxis2Parameters As PCAxis2ParametersDataTable
    
    Private tablePCDescriptionRegisters As PCDescriptionRegistersDataTable
    
    Private tablePCGenericInputs As PCGenericInputsDataTable
    
    Private tablePCGenericOutputs As PCGenericOutputsDataTable
    
    Private tablePCGenericParameters As PCGenericParametersDataTable
    
    Private tablePCInput_Function As PCInput_FunctionDataTable
    
    Private tablePCScope As PCScopeDataTable
    
    Private tablePCDeviceParameters As PCDeviceParametersDataTable
    
    Private tableDuetScope As DuetScopeDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAGenericOutputs() As WELVINIAGenericOutputsDataTable
        Get
            Return Me.tableWELVINIAGenericOutputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAAxis1Outputs() As WELVINIAAxis1OutputsDataTable
        Get
            Return Me.tableWELVINIAAxis1Outputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAAxis2Outputs() As WELVINIAAxis2OutputsDataTable
        Get
            Return Me.tableWELVINIAAxis2Outputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAAxis1Parameter() As WELVINIAAxis1ParameterDataTable
        Get
            Return Me.tableWELVINIAAxis1Parameter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAAxis2Parameters() As WELVINIAAxis2ParametersDataTable
        Get
            Return Me.tableWELVINIAAxis2Parameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIADeviceParameters() As WELVINIADeviceParametersDataTable
        Get
            Return Me.tableWELVINIADeviceParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAAxis1Inputs() As WELVINIAAxis1InputsDataTable
        Get
            Return Me.tableWELVINIAAxis1Inputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAAxis2Inputs() As WELVINIAAxis2InputsDataTable
        Get
            Return Me.tableWELVINIAAxis2Inputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAGenericInputs() As WELVINIAGenericInputsDataTable
        Get
            Return Me.tableWELVINIAGenericInputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAScope() As WELVINIAScopeDataTable
        Get
            Return Me.tableWELVINIAScope
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAInput_Function() As WELVINIAInput_FunctionDataTable
        Get
            Return Me.tableWELVINIAInput_Function
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAAxis1() As WELVINIAAxis1DataTable
        Get
            Return Me.tableWELVINIAAxis1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAAxis2() As WELVINIAAxis2DataTable
        Get
            Return Me.tableWELVINIAAxis2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIAGenericParameters() As WELVINIAGenericParametersDataTable
        Get
            Return Me.tableWELVINIAGenericParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property WELVINIADescriptionRegisters() As WELVINIADescriptionRegistersDataTable
        Get
            Return Me.tableWELVINIADescriptionRegisters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetAxis1() As DuetAxis1DataTable
        Get
            Return Me.tableDuetAxis1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetAxis1Inputs() As DuetAxis1InputsDataTable
        Get
            Return Me.tableDuetAxis1Inputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetAxis1Outputs() As DuetAxis1OutputsDataTable
        Get
            Return Me.tableDuetAxis1Outputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetAxis1Parameters() As DuetAxis1ParametersDataTable
        Get
            Return Me.tableDuetAxis1Parameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetDescriptionRegisters() As DuetDescriptionRegistersDataTable
        Get
            Return Me.tableDuetDescriptionRegisters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetGenericParameters() As DuetGenericParametersDataTable
        Get
            Return Me.tableDuetGenericParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetGenInputs() As DuetGenInputsDataTable
        Get
            Return Me.tableDuetGenInputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetGenOutputs() As DuetGenOutputsDataTable
        Get
            Return Me.tableDuetGenOutputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetGenParameters() As DuetGenParametersDataTable
        Get
            Return Me.tableDuetGenParameters
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetScopeInOut() As DuetScopeInOutDataTable
        Get
            Return Me.tableDuetScopeInOut
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DuetInput_Function() As DuetInput_FunctionDataTable
        Get
            Return Me.tableDuetInput_Function
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCAxis1() As PCAxis1DataTable
        Get
            Return Me.tablePCAxis1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCAxis1Inputs() As PCAxis1InputsDataTable
        Get
            Return Me.tablePCAxis1Inputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCAxis1Outputs() As PCAxis1OutputsDataTable
        Get
            Return Me.tablePCAxis1Outputs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PCAxis1Parameter() As PCAxis1ParameterDataTable
        Get
            Return Me.tablePCAxis1Parameter
        End Get
    End Property
    
End Class
