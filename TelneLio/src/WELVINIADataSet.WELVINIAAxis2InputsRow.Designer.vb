Option Strict Off
Option Explicit On

Partial Public Class WELVINIADataSet
    Inherits Global.System.Data.DataSet

    Partial Public Class WELVINIAAxis1InputsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Unit() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis1Inputs.UnitColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Unit' nella tabella 'WELVINIAAxis1Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAAxis1Inputs.UnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Scaler() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis1Inputs.ScalerColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scaler' nella tabella 'WELVINIAAxis1Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWELVINIAAxis1Inputs.ScalerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property _Signed_Unsigned() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis1Inputs._Signed_UnsignedColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Signed/Unsigned' nella tabella 'WELVINIAAxis1Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAAxis1Inputs._Signed_UnsignedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Size() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis1Inputs.SizeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Size' nella tabella 'WELVINIAAxis1Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAAxis1Inputs.SizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableWELVINIAAxis1Inputs.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWELVINIAAxis1Inputs.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis1Inputs.AddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAddressNull()
            Me(Me.tableWELVINIAAxis1Inputs.AddressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsParameterNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis1Inputs.ParameterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetParameterNull()
            Me(Me.tableWELVINIAAxis1Inputs.ParameterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis1Inputs.DataColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDataNull()
            Me(Me.tableWELVINIAAxis1Inputs.DataColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis1Inputs.UnitColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetUnitNull()
            Me(Me.tableWELVINIAAxis1Inputs.UnitColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsScalerNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis1Inputs.ScalerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetScalerNull()
            Me(Me.tableWELVINIAAxis1Inputs.ScalerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is_Signed_UnsignedNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis1Inputs._Signed_UnsignedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set_Signed_UnsignedNull()
            Me(Me.tableWELVINIAAxis1Inputs._Signed_UnsignedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSizeNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis1Inputs.SizeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSizeNull()
            Me(Me.tableWELVINIAAxis1Inputs.SizeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class WELVINIAAxis2InputsRow
        Inherits Global.System.Data.DataRow

        Private tableWELVINIAAxis2Inputs As WELVINIAAxis2InputsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWELVINIAAxis2Inputs = CType(Me.Table, WELVINIAAxis2InputsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Address() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis2Inputs.AddressColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Address' nella tabella 'WELVINIAAxis2Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWELVINIAAxis2Inputs.AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Parameter() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis2Inputs.ParameterColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Parameter' nella tabella 'WELVINIAAxis2Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAAxis2Inputs.ParameterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Data() As Decimal
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis2Inputs.DataColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'WELVINIAAxis2Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableWELVINIAAxis2Inputs.DataColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Unit() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis2Inputs.UnitColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Unit' nella tabella 'WELVINIAAxis2Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAAxis2Inputs.UnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Scaler() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis2Inputs.ScalerColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scaler' nella tabella 'WELVINIAAxis2Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWELVINIAAxis2Inputs.ScalerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property _Signed_Unsigned() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis2Inputs._Signed_UnsignedColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Signed/Unsigned' nella tabella 'WELVINIAAxis2Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAAxis2Inputs._Signed_UnsignedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Size() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAAxis2Inputs.SizeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Size' nella tabella 'WELVINIAAxis2Inputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAAxis2Inputs.SizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableWELVINIAAxis2Inputs.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWELVINIAAxis2Inputs.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis2Inputs.AddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAddressNull()
            Me(Me.tableWELVINIAAxis2Inputs.AddressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsParameterNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis2Inputs.ParameterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetParameterNull()
            Me(Me.tableWELVINIAAxis2Inputs.ParameterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis2Inputs.DataColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDataNull()
            Me(Me.tableWELVINIAAxis2Inputs.DataColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis2Inputs.UnitColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetUnitNull()
            Me(Me.tableWELVINIAAxis2Inputs.UnitColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsScalerNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis2Inputs.ScalerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetScalerNull()
            Me(Me.tableWELVINIAAxis2Inputs.ScalerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is_Signed_UnsignedNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis2Inputs._Signed_UnsignedColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub Set_Signed_UnsignedNull()
            Me(Me.tableWELVINIAAxis2Inputs._Signed_UnsignedColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsSizeNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAAxis2Inputs.SizeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetSizeNull()
            Me(Me.tableWELVINIAAxis2Inputs.SizeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class WELVINIAGenericInputsRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableWELVINIAGenericInputs = CType(Me.Table, WELVINIAGenericInputsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Address() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAGenericInputs.AddressColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Address' nella tabella 'WELVINIAGenericInputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWELVINIAGenericInputs.AddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Parameter() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAGenericInputs.ParameterColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Parameter' nella tabella 'WELVINIAGenericInputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAGenericInputs.ParameterColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Data() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAGenericInputs.DataColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Data' nella tabella 'WELVINIAGenericInputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWELVINIAGenericInputs.DataColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Unit() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAGenericInputs.UnitColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Unit' nella tabella 'WELVINIAGenericInputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAGenericInputs.UnitColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Scaler() As Integer
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAGenericInputs.ScalerColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Scaler' nella tabella 'WELVINIAGenericInputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWELVINIAGenericInputs.ScalerColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property _Signed_Unsigned() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAGenericInputs._Signed_UnsignedColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Signed/Unsigned' nella tabella 'WELVINIAGenericInputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAGenericInputs._Signed_UnsignedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property Size() As String
            Get
                Try
                    Return CType(Me(Me.tableWELVINIAGenericInputs.SizeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Size' nella tabella 'WELVINIAGenericInputs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableWELVINIAGenericInputs.SizeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableWELVINIAGenericInputs.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableWELVINIAGenericInputs.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAGenericInputs.AddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetAddressNull()
            Me(Me.tableWELVINIAGenericInputs.AddressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsParameterNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAGenericInputs.ParameterColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetParameterNull()
            Me(Me.tableWELVINIAGenericInputs.ParameterColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsDataNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAGenericInputs.DataColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetDataNull()
            Me(Me.tableWELVINIAGenericInputs.DataColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsUnitNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAGenericInputs.UnitColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetUnitNull()
            Me(Me.tableWELVINIAGenericInputs.UnitColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function IsScalerNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAGenericInputs.ScalerColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Sub SetScalerNull()
            Me(Me.tableWELVINIAGenericInputs.ScalerColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
        Public Function Is_Signed_UnsignedNull() As Boolean
            Return Me.IsNull(Me.tableWELVINIAGenericInputs._Signed_UnsignedColumn)
        End Function

    End Class

End Class
