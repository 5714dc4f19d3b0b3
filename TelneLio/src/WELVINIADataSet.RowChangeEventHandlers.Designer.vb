Option Strict Off
Option Explicit On

Partial Public Class WELVINIADataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DuetAxis1RowChangeEventHandler(ByVal sender As Object, ByVal e As DuetAxis1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DuetDescriptionRegistersRowChangeEventHandler(ByVal sender As Object, ByVal e As DuetDescriptionRegistersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DuetGenInputsRowChangeEventHandler(ByVal sender As Object, ByVal e As DuetGenInputsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DuetGenOutputsRowChangeEventHandler(ByVal sender As Object, ByVal e As DuetGenOutputsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DuetGenParametersRowChangeEventHandler(ByVal sender As Object, ByVal e As DuetGenParametersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DuetGenericParametersRowChangeEventHandler(ByVal sender As Object, ByVal e As DuetGenericParametersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DuetInput_FunctionRowChangeEventHandler(ByVal sender As Object, ByVal e As DuetInput_FunctionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DuetScopeInOutRowChangeEventHandler(ByVal sender As Object, ByVal e As DuetScopeInOutRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub DuetScopeRowChangeEventHandler(ByVal sender As Object, ByVal e As DuetScopeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCAxis1InputsRowChangeEventHandler(ByVal sender As Object, ByVal e As PCAxis1InputsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCAxis1OutputsRowChangeEventHandler(ByVal sender As Object, ByVal e As PCAxis1OutputsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCAxis1ParameterRowChangeEventHandler(ByVal sender As Object, ByVal e As PCAxis1ParameterRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCAxis1RowChangeEventHandler(ByVal sender As Object, ByVal e As PCAxis1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCAxis2InputsRowChangeEventHandler(ByVal sender As Object, ByVal e As PCAxis2InputsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCAxis2OutputsRowChangeEventHandler(ByVal sender As Object, ByVal e As PCAxis2OutputsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCAxis2ParametersRowChangeEventHandler(ByVal sender As Object, ByVal e As PCAxis2ParametersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCAxis2RowChangeEventHandler(ByVal sender As Object, ByVal e As PCAxis2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCDescriptionRegistersRowChangeEventHandler(ByVal sender As Object, ByVal e As PCDescriptionRegistersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCDeviceParametersRowChangeEventHandler(ByVal sender As Object, ByVal e As PCDeviceParametersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCGenericInputsRowChangeEventHandler(ByVal sender As Object, ByVal e As PCGenericInputsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCGenericOutputsRowChangeEventHandler(ByVal sender As Object, ByVal e As PCGenericOutputsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCGenericParametersRowChangeEventHandler(ByVal sender As Object, ByVal e As PCGenericParametersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCInput_FunctionRowChangeEventHandler(ByVal sender As Object, ByVal e As PCInput_FunctionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub PCScopeRowChangeEventHandler(ByVal sender As Object, ByVal e As PCScopeRowChangeEvent)
    
End Class
