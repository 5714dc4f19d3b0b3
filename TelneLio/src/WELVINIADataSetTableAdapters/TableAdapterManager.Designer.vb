Namespace WELVINIADataSetTableAdapters
    
    '''<summary>
    '''TableAdapterManager è utilizzato per coordinare gli aggiornamenti delle tabelle ereditate dalle classi TableAdapter in un'unica unità.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _welviNiaAxis1ParameterTableAdapter As WELVINIAAxis1ParameterTableAdapter
        
        Private _welviNiaInput_FunctionTableAdapter As WELVINIAInput_FunctionTableAdapter
        
        Private _welviNiaAxis1TableAdapter As WELVINIAAxis1TableAdapter
        
        Private _welviNiaAxis2TableAdapter As WELVINIAAxis2TableAdapter
        
        Private _welviNiaGenericParametersTableAdapter As WELVINIAGenericParametersTableAdapter
        
        Private _welviNiaDescriptionRegistersTableAdapter As WELVINIADescriptionRegistersTableAdapter
        
        Private _duetAxis1TableAdapter As DuetAxis1TableAdapter
        
        Private _duetAxis1InputsTableAdapter As DuetAxis1InputsTableAdapter
        
        Private _duetAxis1OutputsTableAdapter As DuetAxis1OutputsTableAdapter
        
        Private _duetAxis1ParametersTableAdapter As DuetAxis1ParametersTableAdapter
        
        Private _duetDescriptionRegistersTableAdapter As DuetDescriptionRegistersTableAdapter
        
        Private _duetGenericParametersTableAdapter As DuetGenericParametersTableAdapter
        
        Private _duetGenInputsTableAdapter As DuetGenInputsTableAdapter
        
        Private _duetGenOutputsTableAdapter As DuetGenOutputsTableAdapter
        
        Private _duetGenParametersTableAdapter As DuetGenParametersTableAdapter
        
        Private _duetScopeInOutTableAdapter As DuetScopeInOutTableAdapter
        
        Private _duetInput_FunctionTableAdapter As DuetInput_FunctionTableAdapter
        
        Private _pCAxis1TableAdapter As PCAxis1TableAdapter
        
        Private _pCAxis1InputsTableAdapter As PCAxis1InputsTableAdapter
        
        Private _pCAxis1OutputsTableAdapter As PCAxis1OutputsTableAdapter
        
        Private _pCAxis1ParameterTableAdapter As PCAxis1ParameterTableAdapter
        
        Private _pCAxis2TableAdapter As PCAxis2TableAdapter
        
        Private _pCAxis2InputsTableAdapter As PCAxis2InputsTableAdapter
        
        Private _pCAxis2OutputsTableAdapter As PCAxis2OutputsTableAdapter
        
        Private _pCAxis2ParametersTableAdapter As PCAxis2ParametersTableAdapter
        
        Private _pCDescriptionRegistersTableAdapter As PCDescriptionRegistersTableAdapter
        
        Private _pCGenericInputsTableAdapter As PCGenericInputsTableAdapter
        
        Private _pCGenericOutputsTableAdapter As PCGenericOutputsTableAdapter
        
        Private _pCGenericParametersTableAdapter As PCGenericParametersTableAdapter
        
        Private _pCInput_FunctionTableAdapter As PCInput_FunctionTableAdapter
        
        Private _pCScopeTableAdapter As PCScopeTableAdapter
        
        Private _pCDeviceParametersTableAdapter As PCDeviceParametersTableAdapter
        
        Private _duetScopeTableAdapter As DuetScopeTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WELVINIAAxis1ParameterTableAdapter() As WELVINIAAxis1ParameterTableAdapter
            Get
                Return Me._welviNiaAxis1ParameterTableAdapter
            End Get
            Set
                Me._welviNiaAxis1ParameterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WELVINIAInput_FunctionTableAdapter() As WELVINIAInput_FunctionTableAdapter
            Get
                Return Me._welviNiaInput_FunctionTableAdapter
            End Get
            Set
                Me._welviNiaInput_FunctionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WELVINIAAxis1TableAdapter() As WELVINIAAxis1TableAdapter
            Get
                Return Me._welviNiaAxis1TableAdapter
            End Get
            Set
                Me._welviNiaAxis1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WELVINIAAxis2TableAdapter() As WELVINIAAxis2TableAdapter
            Get
                Return Me._welviNiaAxis2TableAdapter
            End Get
            Set
                Me._welviNiaAxis2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WELVINIAGenericParametersTableAdapter() As WELVINIAGenericParametersTableAdapter
            Get
                Return Me._welviNiaGenericParametersTableAdapter
            End Get
            Set
                Me._welviNiaGenericParametersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property WELVINIADescriptionRegistersTableAdapter() As WELVINIADescriptionRegistersTableAdapter
            Get
                Return Me._welviNiaDescriptionRegistersTableAdapter
            End Get
            Set
                Me._welviNiaDescriptionRegistersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetAxis1TableAdapter() As DuetAxis1TableAdapter
            Get
                Return Me._duetAxis1TableAdapter
            End Get
            Set
                Me._duetAxis1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetAxis1InputsTableAdapter() As DuetAxis1InputsTableAdapter
            Get
                Return Me._duetAxis1InputsTableAdapter
            End Get
            Set
                Me._duetAxis1InputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetAxis1OutputsTableAdapter() As DuetAxis1OutputsTableAdapter
            Get
                Return Me._duetAxis1OutputsTableAdapter
            End Get
            Set
                Me._duetAxis1OutputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetAxis1ParametersTableAdapter() As DuetAxis1ParametersTableAdapter
            Get
                Return Me._duetAxis1ParametersTableAdapter
            End Get
            Set
                Me._duetAxis1ParametersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetDescriptionRegistersTableAdapter() As DuetDescriptionRegistersTableAdapter
            Get
                Return Me._duetDescriptionRegistersTableAdapter
            End Get
            Set
                Me._duetDescriptionRegistersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetGenericParametersTableAdapter() As DuetGenericParametersTableAdapter
            Get
                Return Me._duetGenericParametersTableAdapter
            End Get
            Set
                Me._duetGenericParametersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetGenInputsTableAdapter() As DuetGenInputsTableAdapter
            Get
                Return Me._duetGenInputsTableAdapter
            End Get
            Set
                Me._duetGenInputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetGenOutputsTableAdapter() As DuetGenOutputsTableAdapter
            Get
                Return Me._duetGenOutputsTableAdapter
            End Get
            Set
                Me._duetGenOutputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetGenParametersTableAdapter() As DuetGenParametersTableAdapter
            Get
                Return Me._duetGenParametersTableAdapter
            End Get
            Set
                Me._duetGenParametersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetScopeInOutTableAdapter() As DuetScopeInOutTableAdapter
            Get
                Return Me._duetScopeInOutTableAdapter
            End Get
            Set
                Me._duetScopeInOutTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetInput_FunctionTableAdapter() As DuetInput_FunctionTableAdapter
            Get
                Return Me._duetInput_FunctionTableAdapter
            End Get
            Set
                Me._duetInput_FunctionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCAxis1TableAdapter() As PCAxis1TableAdapter
            Get
                Return Me._pCAxis1TableAdapter
            End Get
            Set
                Me._pCAxis1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCAxis1InputsTableAdapter() As PCAxis1InputsTableAdapter
            Get
                Return Me._pCAxis1InputsTableAdapter
            End Get
            Set
                Me._pCAxis1InputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCAxis1OutputsTableAdapter() As PCAxis1OutputsTableAdapter
            Get
                Return Me._pCAxis1OutputsTableAdapter
            End Get
            Set
                Me._pCAxis1OutputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCAxis1ParameterTableAdapter() As PCAxis1ParameterTableAdapter
            Get
                Return Me._pCAxis1ParameterTableAdapter
            End Get
            Set
                Me._pCAxis1ParameterTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCAxis2TableAdapter() As PCAxis2TableAdapter
            Get
                Return Me._pCAxis2TableAdapter
            End Get
            Set
                Me._pCAxis2TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCAxis2InputsTableAdapter() As PCAxis2InputsTableAdapter
            Get
                Return Me._pCAxis2InputsTableAdapter
            End Get
            Set
                Me._pCAxis2InputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCAxis2OutputsTableAdapter() As PCAxis2OutputsTableAdapter
            Get
                Return Me._pCAxis2OutputsTableAdapter
            End Get
            Set
                Me._pCAxis2OutputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCAxis2ParametersTableAdapter() As PCAxis2ParametersTableAdapter
            Get
                Return Me._pCAxis2ParametersTableAdapter
            End Get
            Set
                Me._pCAxis2ParametersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCDescriptionRegistersTableAdapter() As PCDescriptionRegistersTableAdapter
            Get
                Return Me._pCDescriptionRegistersTableAdapter
            End Get
            Set
                Me._pCDescriptionRegistersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCGenericInputsTableAdapter() As PCGenericInputsTableAdapter
            Get
                Return Me._pCGenericInputsTableAdapter
            End Get
            Set
                Me._pCGenericInputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCGenericOutputsTableAdapter() As PCGenericOutputsTableAdapter
            Get
                Return Me._pCGenericOutputsTableAdapter
            End Get
            Set
                Me._pCGenericOutputsTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCGenericParametersTableAdapter() As PCGenericParametersTableAdapter
            Get
                Return Me._pCGenericParametersTableAdapter
            End Get
            Set
                Me._pCGenericParametersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCInput_FunctionTableAdapter() As PCInput_FunctionTableAdapter
            Get
                Return Me._pCInput_FunctionTableAdapter
            End Get
            Set
                Me._pCInput_FunctionTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCScopeTableAdapter() As PCScopeTableAdapter
            Get
                Return Me._pCScopeTableAdapter
            End Get
            Set
                Me._pCScopeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PCDeviceParametersTableAdapter() As PCDeviceParametersTableAdapter
            Get
                Return Me._pCDeviceParametersTableAdapter
            End Get
            Set
                Me._pCDeviceParametersTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microsoft.VSD"& _ 
            "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", "System.Drawing.Design.UITypeEditor")>  _
        Public Property DuetScopeTableAdapter() As DuetScopeTableAdapter
            Get
                Return Me._duetScopeTableAdapter
            End Get
            Set
                Me._duetScopeTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._welviNiaAxis1ParameterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._welviNiaAxis1ParameterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._welviNiaAxis1ParameterTableAdapter.Connection
                End If
                If ((Not (Me._welviNiaInput_FunctionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._welviNiaInput_FunctionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._welviNiaInput_FunctionTableAdapter.Connection
                End If
                If ((Not (Me._welviNiaAxis1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._welviNiaAxis1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._welviNiaAxis1TableAdapter.Connection
                End If
                If ((Not (Me._welviNiaAxis2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._welviNiaAxis2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._welviNiaAxis2TableAdapter.Connection
                End If
                If ((Not (Me._welviNiaGenericParametersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._welviNiaGenericParametersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._welviNiaGenericParametersTableAdapter.Connection
                End If
                If ((Not (Me._welviNiaDescriptionRegistersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._welviNiaDescriptionRegistersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._welviNiaDescriptionRegistersTableAdapter.Connection
                End If
                If ((Not (Me._duetAxis1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetAxis1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetAxis1TableAdapter.Connection
                End If
                If ((Not (Me._duetAxis1InputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetAxis1InputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetAxis1InputsTableAdapter.Connection
                End If
                If ((Not (Me._duetAxis1OutputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetAxis1OutputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetAxis1OutputsTableAdapter.Connection
                End If
                If ((Not (Me._duetAxis1ParametersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetAxis1ParametersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetAxis1ParametersTableAdapter.Connection
                End If
                If ((Not (Me._duetDescriptionRegistersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetDescriptionRegistersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetDescriptionRegistersTableAdapter.Connection
                End If
                If ((Not (Me._duetGenericParametersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetGenericParametersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetGenericParametersTableAdapter.Connection
                End If
                If ((Not (Me._duetGenInputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetGenInputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetGenInputsTableAdapter.Connection
                End If
                If ((Not (Me._duetGenOutputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetGenOutputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetGenOutputsTableAdapter.Connection
                End If
                If ((Not (Me._duetGenParametersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetGenParametersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetGenParametersTableAdapter.Connection
                End If
                If ((Not (Me._duetScopeInOutTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetScopeInOutTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetScopeInOutTableAdapter.Connection
                End If
                If ((Not (Me._duetInput_FunctionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetInput_FunctionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetInput_FunctionTableAdapter.Connection
                End If
                If ((Not (Me._pCAxis1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCAxis1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCAxis1TableAdapter.Connection
                End If
                If ((Not (Me._pCAxis1InputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCAxis1InputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCAxis1InputsTableAdapter.Connection
                End If
                If ((Not (Me._pCAxis1OutputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCAxis1OutputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCAxis1OutputsTableAdapter.Connection
                End If
                If ((Not (Me._pCAxis1ParameterTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCAxis1ParameterTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCAxis1ParameterTableAdapter.Connection
                End If
                If ((Not (Me._pCAxis2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCAxis2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCAxis2TableAdapter.Connection
                End If
                If ((Not (Me._pCAxis2InputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCAxis2InputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCAxis2InputsTableAdapter.Connection
                End If
                If ((Not (Me._pCAxis2OutputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCAxis2OutputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCAxis2OutputsTableAdapter.Connection
                End If
                If ((Not (Me._pCAxis2ParametersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCAxis2ParametersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCAxis2ParametersTableAdapter.Connection
                End If
                If ((Not (Me._pCDescriptionRegistersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCDescriptionRegistersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCDescriptionRegistersTableAdapter.Connection
                End If
                If ((Not (Me._pCGenericInputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCGenericInputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCGenericInputsTableAdapter.Connection
                End If
                If ((Not (Me._pCGenericOutputsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCGenericOutputsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCGenericOutputsTableAdapter.Connection
                End If
                If ((Not (Me._pCGenericParametersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCGenericParametersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCGenericParametersTableAdapter.Connection
                End If
                If ((Not (Me._pCInput_FunctionTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCInput_FunctionTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCInput_FunctionTableAdapter.Connection
                End If
                If ((Not (Me._pCScopeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCScopeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCScopeTableAdapter.Connection
                End If
                If ((Not (Me._pCDeviceParametersTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pCDeviceParametersTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pCDeviceParametersTableAdapter.Connection
                End If
                If ((Not (Me._duetScopeTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._duetScopeTableAdapter.Connection) Is Nothing)) Then
                    Return Me._duetScopeTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._welviNiaAxis1ParameterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._welviNiaInput_FunctionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._welviNiaAxis1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._welviNiaAxis2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._welviNiaGenericParametersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._welviNiaDescriptionRegistersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetAxis1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetAxis1InputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetAxis1OutputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetAxis1ParametersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetDescriptionRegistersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetGenericParametersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetGenInputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetGenOutputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetGenParametersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetScopeInOutTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetInput_FunctionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCAxis1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCAxis1InputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCAxis1OutputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCAxis1ParameterTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCAxis2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCAxis2InputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCAxis2OutputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCAxis2ParametersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCDescriptionRegistersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCGenericInputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCGenericOutputsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCGenericParametersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCInput_FunctionTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCScopeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pCDeviceParametersTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._duetScopeTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
        '''<summary>
        '''Aggiorna tutte le righe nell'indicato WELVINIADataSet in ordine adatto a rispettare i vincoli di integrità referenziale.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateUpdatedRows(ByVal dataSet As WELVINIADataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow), ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._duetGenParametersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetGenParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetGenParametersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetScopeInOutTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetScopeInOut.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetScopeInOutTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetInput_FunctionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetInput_Function.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetInput_FunctionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCAxis1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCAxis1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCAxis1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCAxis1InputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCAxis1Inputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCAxis1InputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCAxis1OutputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCAxis1Outputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCAxis1OutputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCAxis1ParameterTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCAxis1Parameter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCAxis1ParameterTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCAxis2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCAxis2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCAxis2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCAxis2InputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCAxis2Inputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCAxis2InputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCAxis2OutputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCAxis2Outputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCAxis2OutputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCAxis2ParametersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCAxis2Parameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCAxis2ParametersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCDescriptionRegistersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCDescriptionRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCDescriptionRegistersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCGenericInputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCGenericInputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCGenericInputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCGenericOutputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCGenericOutputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCGenericOutputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCGenericParametersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCGenericParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCGenericParametersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCInput_FunctionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCInput_Function.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCInput_FunctionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCScopeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCScope.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCScopeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetGenOutputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetGenOutputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetGenOutputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetGenInputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetGenInputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetGenInputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetGenericParametersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetGenericParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetGenericParametersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetDescriptionRegistersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetDescriptionRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetDescriptionRegistersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._welviNiaAxis1ParameterTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WELVINIAAxis1Parameter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._welviNiaAxis1ParameterTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._pCDeviceParametersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.PCDeviceParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._pCDeviceParametersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._welviNiaAxis1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WELVINIAAxis1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._welviNiaAxis1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._welviNiaAxis2TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WELVINIAAxis2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._welviNiaAxis2TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._welviNiaGenericParametersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WELVINIAGenericParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._welviNiaGenericParametersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._welviNiaDescriptionRegistersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WELVINIADescriptionRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._welviNiaDescriptionRegistersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetAxis1TableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetAxis1TableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetAxis1InputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1Inputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetAxis1InputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetAxis1OutputsTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1Outputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetAxis1OutputsTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetAxis1ParametersTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1Parameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetAxis1ParametersTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._welviNiaInput_FunctionTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.WELVINIAInput_Function.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._welviNiaInput_FunctionTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            If (Not (Me._duetScopeTableAdapter) Is Nothing) Then
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.DuetScope.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                updatedRows = Me.GetRealUpdatedRows(updatedRows, allAddedRows)
                If ((Not (updatedRows) Is Nothing)  _
                            AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._duetScopeTableAdapter.Update(updatedRows))
                    allChangedRows.AddRange(updatedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Inserisce tutte le righe nell'indicato WELVINIADataSet in ordine adatto a rispettare i vincoli di integrità referenziale.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateInsertedRows(ByVal dataSet As WELVINIADataSet, ByVal allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._duetGenParametersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetGenParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetGenParametersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetScopeInOutTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetScopeInOut.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetScopeInOutTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetInput_FunctionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetInput_Function.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetInput_FunctionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCAxis1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCAxis1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCAxis1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCAxis1InputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCAxis1Inputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCAxis1InputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCAxis1OutputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCAxis1Outputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCAxis1OutputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCAxis1ParameterTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCAxis1Parameter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCAxis1ParameterTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCAxis2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCAxis2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCAxis2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCAxis2InputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCAxis2Inputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCAxis2InputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCAxis2OutputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCAxis2Outputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCAxis2OutputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCAxis2ParametersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCAxis2Parameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCAxis2ParametersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCDescriptionRegistersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCDescriptionRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCDescriptionRegistersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCGenericInputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCGenericInputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCGenericInputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCGenericOutputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCGenericOutputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCGenericOutputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCGenericParametersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCGenericParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCGenericParametersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCInput_FunctionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCInput_Function.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCInput_FunctionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCScopeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCScope.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCScopeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetGenOutputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetGenOutputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetGenOutputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetGenInputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetGenInputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetGenInputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetGenericParametersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetGenericParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetGenericParametersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetDescriptionRegistersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetDescriptionRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetDescriptionRegistersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._welviNiaAxis1ParameterTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.WELVINIAAxis1Parameter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._welviNiaAxis1ParameterTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._pCDeviceParametersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.PCDeviceParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._pCDeviceParametersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._welviNiaAxis1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.WELVINIAAxis1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._welviNiaAxis1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._welviNiaAxis2TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.WELVINIAAxis2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._welviNiaAxis2TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._welviNiaGenericParametersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.WELVINIAGenericParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._welviNiaGenericParametersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._welviNiaDescriptionRegistersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.WELVINIADescriptionRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._welviNiaDescriptionRegistersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetAxis1TableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetAxis1TableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetAxis1InputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1Inputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetAxis1InputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetAxis1OutputsTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1Outputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetAxis1OutputsTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetAxis1ParametersTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1Parameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetAxis1ParametersTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._welviNiaInput_FunctionTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.WELVINIAInput_Function.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._welviNiaInput_FunctionTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            If (Not (Me._duetScopeTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.DuetScope.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing)  _
                            AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._duetScopeTableAdapter.Update(addedRows))
                    allAddedRows.AddRange(addedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Elimina tutte le righe nell'indicato WELVINIADataSet in ordine adatto a rispettare i vincoli di integrità referenziale.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Function UpdateDeletedRows(ByVal dataSet As WELVINIADataSet, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._duetScopeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetScope.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetScopeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._welviNiaInput_FunctionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.WELVINIAInput_Function.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._welviNiaInput_FunctionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetAxis1ParametersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1Parameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetAxis1ParametersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetAxis1OutputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1Outputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetAxis1OutputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetAxis1InputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1Inputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetAxis1InputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetAxis1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetAxis1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetAxis1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._welviNiaDescriptionRegistersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.WELVINIADescriptionRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._welviNiaDescriptionRegistersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._welviNiaGenericParametersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.WELVINIAGenericParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._welviNiaGenericParametersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._welviNiaAxis2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.WELVINIAAxis2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._welviNiaAxis2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._welviNiaAxis1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.WELVINIAAxis1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._welviNiaAxis1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCDeviceParametersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCDeviceParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCDeviceParametersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._welviNiaAxis1ParameterTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.WELVINIAAxis1Parameter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._welviNiaAxis1ParameterTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetDescriptionRegistersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetDescriptionRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetDescriptionRegistersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetGenericParametersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetGenericParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetGenericParametersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetGenInputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetGenInputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetGenInputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetGenOutputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetGenOutputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetGenOutputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCScopeTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCScope.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCScopeTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCInput_FunctionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCInput_Function.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCInput_FunctionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCGenericParametersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCGenericParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCGenericParametersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCGenericOutputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCGenericOutputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCGenericOutputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCGenericInputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCGenericInputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCGenericInputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCDescriptionRegistersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCDescriptionRegisters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCDescriptionRegistersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCAxis2ParametersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCAxis2Parameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCAxis2ParametersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCAxis2OutputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCAxis2Outputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCAxis2OutputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCAxis2InputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCAxis2Inputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCAxis2InputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCAxis2TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCAxis2.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCAxis2TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCAxis1ParameterTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCAxis1Parameter.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCAxis1ParameterTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCAxis1OutputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCAxis1Outputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCAxis1OutputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCAxis1InputsTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCAxis1Inputs.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCAxis1InputsTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._pCAxis1TableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.PCAxis1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._pCAxis1TableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetInput_FunctionTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetInput_Function.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetInput_FunctionTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetScopeInOutTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetScopeInOut.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetScopeInOutTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            If (Not (Me._duetGenParametersTableAdapter) Is Nothing) Then
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.DuetGenParameters.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing)  _
                            AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._duetGenParametersTableAdapter.Update(deletedRows))
                    allChangedRows.AddRange(deletedRows)
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Restituisce un numero di righe non eliminate utilizzando le informazioni DataRowState originali.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        '''Aggiorna tutte le righe nell'indicato WELVINIADataSet in tutte le tabelle TableAdapter gestite nell'ordine adatto a rispettare i vincoli di integrità referenziale.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As WELVINIADataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._welviNiaAxis1ParameterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._welviNiaAxis1ParameterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._welviNiaInput_FunctionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._welviNiaInput_FunctionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._welviNiaAxis1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._welviNiaAxis1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._welviNiaAxis2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._welviNiaAxis2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._welviNiaGenericParametersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._welviNiaGenericParametersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._welviNiaDescriptionRegistersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._welviNiaDescriptionRegistersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetAxis1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetAxis1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetAxis1InputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetAxis1InputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetAxis1OutputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetAxis1OutputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetAxis1ParametersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetAxis1ParametersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetDescriptionRegistersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetDescriptionRegistersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetGenericParametersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetGenericParametersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetGenInputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetGenInputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetGenOutputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetGenOutputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetGenParametersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetGenParametersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetScopeInOutTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetScopeInOutTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetInput_FunctionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetInput_FunctionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCAxis1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCAxis1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCAxis1InputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCAxis1InputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCAxis1OutputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCAxis1OutputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCAxis1ParameterTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCAxis1ParameterTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCAxis2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCAxis2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCAxis2InputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCAxis2InputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCAxis2OutputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCAxis2OutputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCAxis2ParametersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCAxis2ParametersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCDescriptionRegistersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCDescriptionRegistersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCGenericInputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCGenericInputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCGenericOutputsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCGenericOutputsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCGenericParametersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCGenericParametersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCInput_FunctionTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCInput_FunctionTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCScopeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCScopeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._pCDeviceParametersTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pCDeviceParametersTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            If ((Not (Me._duetScopeTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._duetScopeTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("Tutti gli oggetti TableAdapter gestiti da TableAdapterManager devono utilizzar"& _ 
                        "e la stessa stringa di connessione.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager non contiene informazioni di connessione. Impostare la p"& _ 
                        "roprietà TableAdapter di ciascun oggetto TableAdapterManager su un'istanza Tabl"& _ 
                        "eAdapter valida.")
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
                Throw New Global.System.ApplicationException("Impossibile avviare la transazione. La connessione dati corrente non support"& _ 
                        "a le transazioni oppure lo stato corrente non consente l'avvio della transazion"& _ 
                        "e.")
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
                '---- Preparare i TableAdapter per aggiornare WELVINIADataSet
                If (Not (Me._welviNiaAxis1ParameterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._welviNiaAxis1ParameterTableAdapter, Me._welviNiaAxis1ParameterTableAdapter.Connection)
                    Me._welviNiaAxis1ParameterTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaAxis1ParameterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._welviNiaAxis1ParameterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._welviNiaAxis1ParameterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._welviNiaAxis1ParameterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._welviNiaInput_FunctionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._welviNiaInput_FunctionTableAdapter, Me._welviNiaInput_FunctionTableAdapter.Connection)
                    Me._welviNiaInput_FunctionTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaInput_FunctionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._welviNiaInput_FunctionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._welviNiaInput_FunctionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._welviNiaInput_FunctionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._welviNiaAxis1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._welviNiaAxis1TableAdapter, Me._welviNiaAxis1TableAdapter.Connection)
                    Me._welviNiaAxis1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaAxis1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._welviNiaAxis1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._welviNiaAxis1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._welviNiaAxis1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._welviNiaAxis2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._welviNiaAxis2TableAdapter, Me._welviNiaAxis2TableAdapter.Connection)
                    Me._welviNiaAxis2TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaAxis2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._welviNiaAxis2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._welviNiaAxis2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._welviNiaAxis2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._welviNiaGenericParametersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._welviNiaGenericParametersTableAdapter, Me._welviNiaGenericParametersTableAdapter.Connection)
                    Me._welviNiaGenericParametersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaGenericParametersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._welviNiaGenericParametersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._welviNiaGenericParametersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._welviNiaGenericParametersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._welviNiaDescriptionRegistersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._welviNiaDescriptionRegistersTableAdapter, Me._welviNiaDescriptionRegistersTableAdapter.Connection)
                    Me._welviNiaDescriptionRegistersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaDescriptionRegistersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._welviNiaDescriptionRegistersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._welviNiaDescriptionRegistersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._welviNiaDescriptionRegistersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetAxis1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetAxis1TableAdapter, Me._duetAxis1TableAdapter.Connection)
                    Me._duetAxis1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetAxis1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetAxis1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetAxis1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetAxis1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetAxis1InputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetAxis1InputsTableAdapter, Me._duetAxis1InputsTableAdapter.Connection)
                    Me._duetAxis1InputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetAxis1InputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetAxis1InputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetAxis1InputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetAxis1InputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetAxis1OutputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetAxis1OutputsTableAdapter, Me._duetAxis1OutputsTableAdapter.Connection)
                    Me._duetAxis1OutputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetAxis1OutputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetAxis1OutputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetAxis1OutputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetAxis1OutputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetAxis1ParametersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetAxis1ParametersTableAdapter, Me._duetAxis1ParametersTableAdapter.Connection)
                    Me._duetAxis1ParametersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetAxis1ParametersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetAxis1ParametersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetAxis1ParametersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetAxis1ParametersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetDescriptionRegistersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetDescriptionRegistersTableAdapter, Me._duetDescriptionRegistersTableAdapter.Connection)
                    Me._duetDescriptionRegistersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetDescriptionRegistersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetDescriptionRegistersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetDescriptionRegistersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetDescriptionRegistersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetGenericParametersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetGenericParametersTableAdapter, Me._duetGenericParametersTableAdapter.Connection)
                    Me._duetGenericParametersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetGenericParametersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetGenericParametersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetGenericParametersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetGenericParametersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetGenInputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetGenInputsTableAdapter, Me._duetGenInputsTableAdapter.Connection)
                    Me._duetGenInputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetGenInputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetGenInputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetGenInputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetGenInputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetGenOutputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetGenOutputsTableAdapter, Me._duetGenOutputsTableAdapter.Connection)
                    Me._duetGenOutputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetGenOutputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetGenOutputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetGenOutputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetGenOutputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetGenParametersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetGenParametersTableAdapter, Me._duetGenParametersTableAdapter.Connection)
                    Me._duetGenParametersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetGenParametersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetGenParametersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetGenParametersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetGenParametersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetScopeInOutTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetScopeInOutTableAdapter, Me._duetScopeInOutTableAdapter.Connection)
                    Me._duetScopeInOutTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetScopeInOutTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetScopeInOutTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetScopeInOutTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetScopeInOutTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetInput_FunctionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetInput_FunctionTableAdapter, Me._duetInput_FunctionTableAdapter.Connection)
                    Me._duetInput_FunctionTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetInput_FunctionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetInput_FunctionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetInput_FunctionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetInput_FunctionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCAxis1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCAxis1TableAdapter, Me._pCAxis1TableAdapter.Connection)
                    Me._pCAxis1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCAxis1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCAxis1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCAxis1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCAxis1InputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCAxis1InputsTableAdapter, Me._pCAxis1InputsTableAdapter.Connection)
                    Me._pCAxis1InputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis1InputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCAxis1InputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCAxis1InputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCAxis1InputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCAxis1OutputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCAxis1OutputsTableAdapter, Me._pCAxis1OutputsTableAdapter.Connection)
                    Me._pCAxis1OutputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis1OutputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCAxis1OutputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCAxis1OutputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCAxis1OutputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCAxis1ParameterTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCAxis1ParameterTableAdapter, Me._pCAxis1ParameterTableAdapter.Connection)
                    Me._pCAxis1ParameterTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis1ParameterTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCAxis1ParameterTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCAxis1ParameterTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCAxis1ParameterTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCAxis2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCAxis2TableAdapter, Me._pCAxis2TableAdapter.Connection)
                    Me._pCAxis2TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCAxis2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCAxis2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCAxis2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCAxis2InputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCAxis2InputsTableAdapter, Me._pCAxis2InputsTableAdapter.Connection)
                    Me._pCAxis2InputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis2InputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCAxis2InputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCAxis2InputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCAxis2InputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCAxis2OutputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCAxis2OutputsTableAdapter, Me._pCAxis2OutputsTableAdapter.Connection)
                    Me._pCAxis2OutputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis2OutputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCAxis2OutputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCAxis2OutputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCAxis2OutputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCAxis2ParametersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCAxis2ParametersTableAdapter, Me._pCAxis2ParametersTableAdapter.Connection)
                    Me._pCAxis2ParametersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis2ParametersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCAxis2ParametersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCAxis2ParametersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCAxis2ParametersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCDescriptionRegistersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCDescriptionRegistersTableAdapter, Me._pCDescriptionRegistersTableAdapter.Connection)
                    Me._pCDescriptionRegistersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCDescriptionRegistersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCDescriptionRegistersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCDescriptionRegistersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCDescriptionRegistersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCGenericInputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCGenericInputsTableAdapter, Me._pCGenericInputsTableAdapter.Connection)
                    Me._pCGenericInputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCGenericInputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCGenericInputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCGenericInputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCGenericInputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCGenericOutputsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCGenericOutputsTableAdapter, Me._pCGenericOutputsTableAdapter.Connection)
                    Me._pCGenericOutputsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCGenericOutputsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCGenericOutputsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCGenericOutputsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCGenericOutputsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCGenericParametersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCGenericParametersTableAdapter, Me._pCGenericParametersTableAdapter.Connection)
                    Me._pCGenericParametersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCGenericParametersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCGenericParametersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCGenericParametersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCGenericParametersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCInput_FunctionTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCInput_FunctionTableAdapter, Me._pCInput_FunctionTableAdapter.Connection)
                    Me._pCInput_FunctionTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCInput_FunctionTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCInput_FunctionTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCInput_FunctionTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCInput_FunctionTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCScopeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCScopeTableAdapter, Me._pCScopeTableAdapter.Connection)
                    Me._pCScopeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCScopeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCScopeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCScopeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCScopeTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pCDeviceParametersTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pCDeviceParametersTableAdapter, Me._pCDeviceParametersTableAdapter.Connection)
                    Me._pCDeviceParametersTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pCDeviceParametersTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pCDeviceParametersTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pCDeviceParametersTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pCDeviceParametersTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._duetScopeTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._duetScopeTableAdapter, Me._duetScopeTableAdapter.Connection)
                    Me._duetScopeTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._duetScopeTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._duetScopeTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._duetScopeTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._duetScopeTableAdapter.Adapter)
                    End If
                End If
                '---- Eseguire aggiornamento del database in ordine
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '---- Eseguire commit della transazione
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
                '---- Eseguire il rollback delle modifiche su DataSet
                If Me.BackupDataSetBeforeUpdate Then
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
                If (Not (Me._welviNiaAxis1ParameterTableAdapter) Is Nothing) Then
                    Me._welviNiaAxis1ParameterTableAdapter.Connection = CType(revertConnections(Me._welviNiaAxis1ParameterTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaAxis1ParameterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._welviNiaInput_FunctionTableAdapter) Is Nothing) Then
                    Me._welviNiaInput_FunctionTableAdapter.Connection = CType(revertConnections(Me._welviNiaInput_FunctionTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaInput_FunctionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._welviNiaAxis1TableAdapter) Is Nothing) Then
                    Me._welviNiaAxis1TableAdapter.Connection = CType(revertConnections(Me._welviNiaAxis1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaAxis1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._welviNiaAxis2TableAdapter) Is Nothing) Then
                    Me._welviNiaAxis2TableAdapter.Connection = CType(revertConnections(Me._welviNiaAxis2TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaAxis2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._welviNiaGenericParametersTableAdapter) Is Nothing) Then
                    Me._welviNiaGenericParametersTableAdapter.Connection = CType(revertConnections(Me._welviNiaGenericParametersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaGenericParametersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._welviNiaDescriptionRegistersTableAdapter) Is Nothing) Then
                    Me._welviNiaDescriptionRegistersTableAdapter.Connection = CType(revertConnections(Me._welviNiaDescriptionRegistersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._welviNiaDescriptionRegistersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetAxis1TableAdapter) Is Nothing) Then
                    Me._duetAxis1TableAdapter.Connection = CType(revertConnections(Me._duetAxis1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetAxis1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetAxis1InputsTableAdapter) Is Nothing) Then
                    Me._duetAxis1InputsTableAdapter.Connection = CType(revertConnections(Me._duetAxis1InputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetAxis1InputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetAxis1OutputsTableAdapter) Is Nothing) Then
                    Me._duetAxis1OutputsTableAdapter.Connection = CType(revertConnections(Me._duetAxis1OutputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetAxis1OutputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetAxis1ParametersTableAdapter) Is Nothing) Then
                    Me._duetAxis1ParametersTableAdapter.Connection = CType(revertConnections(Me._duetAxis1ParametersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetAxis1ParametersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetDescriptionRegistersTableAdapter) Is Nothing) Then
                    Me._duetDescriptionRegistersTableAdapter.Connection = CType(revertConnections(Me._duetDescriptionRegistersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetDescriptionRegistersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetGenericParametersTableAdapter) Is Nothing) Then
                    Me._duetGenericParametersTableAdapter.Connection = CType(revertConnections(Me._duetGenericParametersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetGenericParametersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetGenInputsTableAdapter) Is Nothing) Then
                    Me._duetGenInputsTableAdapter.Connection = CType(revertConnections(Me._duetGenInputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetGenInputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetGenOutputsTableAdapter) Is Nothing) Then
                    Me._duetGenOutputsTableAdapter.Connection = CType(revertConnections(Me._duetGenOutputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetGenOutputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetGenParametersTableAdapter) Is Nothing) Then
                    Me._duetGenParametersTableAdapter.Connection = CType(revertConnections(Me._duetGenParametersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetGenParametersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetScopeInOutTableAdapter) Is Nothing) Then
                    Me._duetScopeInOutTableAdapter.Connection = CType(revertConnections(Me._duetScopeInOutTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetScopeInOutTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetInput_FunctionTableAdapter) Is Nothing) Then
                    Me._duetInput_FunctionTableAdapter.Connection = CType(revertConnections(Me._duetInput_FunctionTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetInput_FunctionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCAxis1TableAdapter) Is Nothing) Then
                    Me._pCAxis1TableAdapter.Connection = CType(revertConnections(Me._pCAxis1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCAxis1InputsTableAdapter) Is Nothing) Then
                    Me._pCAxis1InputsTableAdapter.Connection = CType(revertConnections(Me._pCAxis1InputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis1InputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCAxis1OutputsTableAdapter) Is Nothing) Then
                    Me._pCAxis1OutputsTableAdapter.Connection = CType(revertConnections(Me._pCAxis1OutputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis1OutputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCAxis1ParameterTableAdapter) Is Nothing) Then
                    Me._pCAxis1ParameterTableAdapter.Connection = CType(revertConnections(Me._pCAxis1ParameterTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis1ParameterTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCAxis2TableAdapter) Is Nothing) Then
                    Me._pCAxis2TableAdapter.Connection = CType(revertConnections(Me._pCAxis2TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCAxis2InputsTableAdapter) Is Nothing) Then
                    Me._pCAxis2InputsTableAdapter.Connection = CType(revertConnections(Me._pCAxis2InputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis2InputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCAxis2OutputsTableAdapter) Is Nothing) Then
                    Me._pCAxis2OutputsTableAdapter.Connection = CType(revertConnections(Me._pCAxis2OutputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis2OutputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCAxis2ParametersTableAdapter) Is Nothing) Then
                    Me._pCAxis2ParametersTableAdapter.Connection = CType(revertConnections(Me._pCAxis2ParametersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCAxis2ParametersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCDescriptionRegistersTableAdapter) Is Nothing) Then
                    Me._pCDescriptionRegistersTableAdapter.Connection = CType(revertConnections(Me._pCDescriptionRegistersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCDescriptionRegistersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCGenericInputsTableAdapter) Is Nothing) Then
                    Me._pCGenericInputsTableAdapter.Connection = CType(revertConnections(Me._pCGenericInputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCGenericInputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCGenericOutputsTableAdapter) Is Nothing) Then
                    Me._pCGenericOutputsTableAdapter.Connection = CType(revertConnections(Me._pCGenericOutputsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCGenericOutputsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCGenericParametersTableAdapter) Is Nothing) Then
                    Me._pCGenericParametersTableAdapter.Connection = CType(revertConnections(Me._pCGenericParametersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCGenericParametersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCInput_FunctionTableAdapter) Is Nothing) Then
                    Me._pCInput_FunctionTableAdapter.Connection = CType(revertConnections(Me._pCInput_FunctionTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCInput_FunctionTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCScopeTableAdapter) Is Nothing) Then
                    Me._pCScopeTableAdapter.Connection = CType(revertConnections(Me._pCScopeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCScopeTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pCDeviceParametersTableAdapter) Is Nothing) Then
                    Me._pCDeviceParametersTableAdapter.Connection = CType(revertConnections(Me._pCDeviceParametersTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pCDeviceParametersTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._duetScopeTableAdapter) Is Nothing) Then
                    Me._duetScopeTableAdapter.Connection = CType(revertConnections(Me._duetScopeTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._duetScopeTableAdapter.Transaction = Nothing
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overridable Sub SortSelfReferenceRows(ByVal rows() As Global.System.Data.DataRow, ByVal relation As Global.System.Data.DataRelation, ByVal childFirst As Boolean)
            Global.System.Array.Sort(Of Global.System.Data.DataRow)(rows, New SelfReferenceComparer(relation, childFirst))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        '''Aggiornare ordine aggiornamenti stabilito.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
        
        '''<summary>
        '''Utilizzato per ordinare le righe di un DataTable che presenta una o più relazioni auto-ricorrenti.
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Class SelfReferenceComparer
            Inherits Object
            Implements Global.System.Collections.Generic.IComparer(Of Global.System.Data.DataRow)
            
            Private _relation As Global.System.Data.DataRelation
            
            Private _childFirst As Integer
            
            <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
            Private Function GetRoot(ByVal row As Global.System.Data.DataRow, ByRef distance As Integer) As Global.System.Data.DataRow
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
             Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
