Option Strict Off
Option Explicit On

Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    Private rootActivity As Activities.Activity
    
    Private dataContextActivities As Object
    
    Private forImplementation As Boolean = true
    
    Public Sub New(ByVal rootActivity As Activities.Activity)
        MyBase.New
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (dataContextActivities Is Nothing) Then
            dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
            If (compiledDataContexts(0) Is Nothing) Then
                compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim CompiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0),Main_Expressions_TypedDataContext2)
            Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr0Get, AddressOf CompiledDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
        Else
            If (expressionId = 1) Then
                Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                If (compiledDataContexts(0) Is Nothing) Then
                    compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
                End If
                Dim CompiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0),Main_Expressions_TypedDataContext2)
                Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr1Get, AddressOf CompiledDataContext.ValueType___Expr1Set, expressionId, Me.rootActivity, activityContext)
            Else
                If (expressionId = 2) Then
                    Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                    If (compiledDataContexts(0) Is Nothing) Then
                        compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
                    End If
                    Dim CompiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0),Main_Expressions_TypedDataContext2)
                    Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr2Get, AddressOf CompiledDataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
                Else
                    If (expressionId = 3) Then
                        Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                        If (compiledDataContexts(0) Is Nothing) Then
                            compiledDataContexts(0) = New Main_Expressions_TypedDataContext2(locations, activityContext, true)
                        End If
                        Dim CompiledDataContext As Main_Expressions_TypedDataContext2 = CType(compiledDataContexts(0),Main_Expressions_TypedDataContext2)
                        Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr3Get, AddressOf CompiledDataContext.ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
                    Else
                        If (expressionId = 4) Then
                            Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                            If (compiledDataContexts(1) Is Nothing) Then
                                compiledDataContexts(1) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
                            End If
                            Dim CompiledDataContext As Main_Expressions_TypedDataContext4 = CType(compiledDataContexts(1),Main_Expressions_TypedDataContext4)
                            Return CompiledDataContext.GetLocation(Of Integer)(AddressOf CompiledDataContext.ValueType___Expr4Get, AddressOf CompiledDataContext.ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
                        Else
                            If (expressionId = 5) Then
                                Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                If (compiledDataContexts(2) Is Nothing) Then
                                    compiledDataContexts(2) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                                End If
                                Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(compiledDataContexts(2),Main_Expressions_TypedDataContext4_ForReadOnly)
                                Return CompiledDataContext.ValueType___Expr5Get
                            Else
                                If (expressionId = 6) Then
                                    Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                    If (compiledDataContexts(2) Is Nothing) Then
                                        compiledDataContexts(2) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                                    End If
                                    Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(compiledDataContexts(2),Main_Expressions_TypedDataContext4_ForReadOnly)
                                    Return CompiledDataContext.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                        If (compiledDataContexts(1) Is Nothing) Then
                                            compiledDataContexts(1) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
                                        End If
                                        Dim CompiledDataContext As Main_Expressions_TypedDataContext4 = CType(compiledDataContexts(1),Main_Expressions_TypedDataContext4)
                                        Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr7Get, AddressOf CompiledDataContext.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
                                    Else
                                        If (expressionId = 8) Then
                                            Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                            If (compiledDataContexts(2) Is Nothing) Then
                                                compiledDataContexts(2) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                                            End If
                                            Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(compiledDataContexts(2),Main_Expressions_TypedDataContext4_ForReadOnly)
                                            Return CompiledDataContext.ValueType___Expr8Get
                                        Else
                                            If (expressionId = 9) Then
                                                Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                If (compiledDataContexts(2) Is Nothing) Then
                                                    compiledDataContexts(2) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                                                End If
                                                Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(compiledDataContexts(2),Main_Expressions_TypedDataContext4_ForReadOnly)
                                                Return CompiledDataContext.ValueType___Expr9Get
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                    If (compiledDataContexts(2) Is Nothing) Then
                                                        compiledDataContexts(2) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
                                                    End If
                                                    Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(compiledDataContexts(2),Main_Expressions_TypedDataContext4_ForReadOnly)
                                                    Return CompiledDataContext.ValueType___Expr10Get
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                        If (compiledDataContexts(1) Is Nothing) Then
                                                            compiledDataContexts(1) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
                                                        End If
                                                        Dim CompiledDataContext As Main_Expressions_TypedDataContext4 = CType(compiledDataContexts(1),Main_Expressions_TypedDataContext4)
                                                        Return CompiledDataContext.GetLocation(Of Integer)(AddressOf CompiledDataContext.ValueType___Expr11Get, AddressOf CompiledDataContext.ValueType___Expr11Set, expressionId, Me.rootActivity, activityContext)
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Dim compiledDataContexts As System.Activities.XamlIntegration.CompiledDataContext() = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
                                                            If (compiledDataContexts(1) Is Nothing) Then
                                                                compiledDataContexts(1) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
                                                            End If
                                                            Dim CompiledDataContext As Main_Expressions_TypedDataContext4 = CType(compiledDataContexts(1),Main_Expressions_TypedDataContext4)
                                                            Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr12Get, AddressOf CompiledDataContext.ValueType___Expr12Set, expressionId, Me.rootActivity, activityContext)
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return Nothing
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            Dim CompiledDataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
            Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr0Get, AddressOf CompiledDataContext.ValueType___Expr0Set)
        Else
            If (expressionId = 1) Then
                Dim CompiledDataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
                Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr1Get, AddressOf CompiledDataContext.ValueType___Expr1Set)
            Else
                If (expressionId = 2) Then
                    Dim CompiledDataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
                    Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr2Get, AddressOf CompiledDataContext.ValueType___Expr2Set)
                Else
                    If (expressionId = 3) Then
                        Dim CompiledDataContext As Main_Expressions_TypedDataContext2 = New Main_Expressions_TypedDataContext2(locations, true)
                        Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr3Get, AddressOf CompiledDataContext.ValueType___Expr3Set)
                    Else
                        If (expressionId = 4) Then
                            Dim CompiledDataContext As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations, true)
                            Return CompiledDataContext.GetLocation(Of Integer)(AddressOf CompiledDataContext.ValueType___Expr4Get, AddressOf CompiledDataContext.ValueType___Expr4Set)
                        Else
                            If (expressionId = 5) Then
                                Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
                                Return CompiledDataContext.ValueType___Expr5Get
                            Else
                                If (expressionId = 6) Then
                                    Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
                                    Return CompiledDataContext.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim CompiledDataContext As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations, true)
                                        Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr7Get, AddressOf CompiledDataContext.ValueType___Expr7Set)
                                    Else
                                        If (expressionId = 8) Then
                                            Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
                                            Return CompiledDataContext.ValueType___Expr8Get
                                        Else
                                            If (expressionId = 9) Then
                                                Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
                                                Return CompiledDataContext.ValueType___Expr9Get
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim CompiledDataContext As Main_Expressions_TypedDataContext4_ForReadOnly = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
                                                    Return CompiledDataContext.ValueType___Expr10Get
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim CompiledDataContext As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations, true)
                                                        Return CompiledDataContext.GetLocation(Of Integer)(AddressOf CompiledDataContext.ValueType___Expr11Get, AddressOf CompiledDataContext.ValueType___Expr11Set)
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Dim CompiledDataContext As Main_Expressions_TypedDataContext4 = New Main_Expressions_TypedDataContext4(locations, true)
                                                            Return CompiledDataContext.GetLocation(Of String)(AddressOf CompiledDataContext.ValueType___Expr12Get, AddressOf CompiledDataContext.ValueType___Expr12Set)
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return Nothing
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        If ((isReference  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso (expressionText = "_global_servico"))  _
                    AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 0
            Return true
        Else
            If ((isReference  _
                        AndAlso ((type Is GetType(String))  _
                        AndAlso (expressionText = "_global_form_btn"))  _
                        AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                expressionId = 1
                Return true
            Else
                If ((isReference  _
                            AndAlso ((type Is GetType(String))  _
                            AndAlso (expressionText = "_global_timeout_value"))  _
                            AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                    expressionId = 2
                    Return true
                Else
                    If ((isReference  _
                                AndAlso ((type Is GetType(String))  _
                                AndAlso (expressionText = "_global_stream_status"))  _
                                AndAlso Main_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                        expressionId = 3
                        Return true
                    Else
                        If ((isReference  _
                                    AndAlso ((type Is GetType(Integer))  _
                                    AndAlso (expressionText = "_contador"))  _
                                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0))) Then
                            expressionId = 4
                            Return true
                        Else
                            If ((Not (isReference)  _
                                        AndAlso ((type Is GetType(Boolean))  _
                                        AndAlso (expressionText = "_contador < 5"))  _
                                        AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))) Then
                                expressionId = 5
                                Return true
                            Else
                                If ((Not (isReference)  _
                                            AndAlso ((type Is GetType(String))  _
                                            AndAlso (expressionText = """Serviço: "" + _global_servico + "" | "" + ""Status: "" + _contador.ToString"))  _
                                            AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))) Then
                                    expressionId = 6
                                    Return true
                                Else
                                    If ((isReference  _
                                                AndAlso ((type Is GetType(String))  _
                                                AndAlso (expressionText = "_global_stream_status"))  _
                                                AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0))) Then
                                        expressionId = 7
                                        Return true
                                    Else
                                        If ((Not (isReference)  _
                                                    AndAlso ((type Is GetType(Object))  _
                                                    AndAlso (expressionText = "_global_stream_status"))  _
                                                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))) Then
                                            expressionId = 8
                                            Return true
                                        Else
                                            If ((Not (isReference)  _
                                                        AndAlso ((type Is GetType(UiPath.Core.Activities.LogLevel))  _
                                                        AndAlso (expressionText = "UiPath.Core.Activities.LogLevel.Info"))  _
                                                        AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))) Then
                                                expressionId = 9
                                                Return true
                                            Else
                                                If ((Not (isReference)  _
                                                            AndAlso ((type Is GetType(Integer))  _
                                                            AndAlso (expressionText = "_contador + 1"))  _
                                                            AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0))) Then
                                                    expressionId = 10
                                                    Return true
                                                Else
                                                    If ((isReference  _
                                                                AndAlso ((type Is GetType(Integer))  _
                                                                AndAlso (expressionText = "_contador"))  _
                                                                AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0))) Then
                                                        expressionId = 11
                                                        Return true
                                                    Else
                                                        If ((isReference  _
                                                                    AndAlso ((type Is GetType(String))  _
                                                                    AndAlso (expressionText = "_global_stream_status"))  _
                                                                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0))) Then
                                                            expressionId = 12
                                                            Return true
                                                        Else
                                                            expressionId = -1
                                                            Return false
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        Throw New System.NotImplementedException
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New System.Collections.Generic.List(Of String)()
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            Dim context As New Main_Expressions_TypedDataContext2(locationReferences)
            Return context.__Expr0GetTree
        Else
            If (expressionId = 1) Then
                Dim context As New Main_Expressions_TypedDataContext2(locationReferences)
                Return context.__Expr1GetTree
            Else
                If (expressionId = 2) Then
                    Dim context As New Main_Expressions_TypedDataContext2(locationReferences)
                    Return context.__Expr2GetTree
                Else
                    If (expressionId = 3) Then
                        Dim context As New Main_Expressions_TypedDataContext2(locationReferences)
                        Return context.__Expr3GetTree
                    Else
                        If (expressionId = 4) Then
                            Dim context As New Main_Expressions_TypedDataContext4(locationReferences)
                            Return context.__Expr4GetTree
                        Else
                            If (expressionId = 5) Then
                                Dim context As New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
                                Return context.__Expr5GetTree
                            Else
                                If (expressionId = 6) Then
                                    Dim context As New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
                                    Return context.__Expr6GetTree
                                Else
                                    If (expressionId = 7) Then
                                        Dim context As New Main_Expressions_TypedDataContext4(locationReferences)
                                        Return context.__Expr7GetTree
                                    Else
                                        If (expressionId = 8) Then
                                            Dim context As New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
                                            Return context.__Expr8GetTree
                                        Else
                                            If (expressionId = 9) Then
                                                Dim context As New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
                                                Return context.__Expr9GetTree
                                            Else
                                                If (expressionId = 10) Then
                                                    Dim context As New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences)
                                                    Return context.__Expr10GetTree
                                                Else
                                                    If (expressionId = 11) Then
                                                        Dim context As New Main_Expressions_TypedDataContext4(locationReferences)
                                                        Return context.__Expr11GetTree
                                                    Else
                                                        If (expressionId = 12) Then
                                                            Dim context As New Main_Expressions_TypedDataContext4(locationReferences)
                                                            Return context.__Expr12GetTree
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        Return Nothing
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return false
            Else
                expectedLocationsCount = 0
                Return true
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return false
            Else
                expectedLocationsCount = 0
                Return true
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return false
            Else
                expectedLocationsCount = 0
                Return Main_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return false
            Else
                expectedLocationsCount = 0
                Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property _global_timeout_value() As String
            Get
                Return CType(MyBase.GetVariableValue(0+Me.locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(0+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property _global_stream_status() As String
            Get
                Return CType(MyBase.GetVariableValue(1+Me.locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(1+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property _global_servico() As String
            Get
                Return CType(MyBase.GetVariableValue(2+Me.locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(2+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property _global_form_btn() As String
            Get
                Return CType(MyBase.GetVariableValue(3+Me.locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(3+Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get__global_servico", (Reflection.BindingFlags.Instance _
                            Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type(-1) {}, Nothing)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As String
            Return _global_servico
        End Function
        
        Public Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr0Set(ByVal value As String)
            _global_servico = value
        End Sub
        
        Public Sub ValueType___Expr0Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr0Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get__global_form_btn", (Reflection.BindingFlags.Instance _
                            Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type(-1) {}, Nothing)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As String
            Return _global_form_btn
        End Function
        
        Public Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr1Set(ByVal value As String)
            _global_form_btn = value
        End Sub
        
        Public Sub ValueType___Expr1Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr1Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get__global_timeout_value", (Reflection.BindingFlags.Instance _
                            Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type(-1) {}, Nothing)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As String
            Return _global_timeout_value
        End Function
        
        Public Function ValueType___Expr2Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr2Set(ByVal value As String)
            _global_timeout_value = value
        End Sub
        
        Public Sub ValueType___Expr2Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext2)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get__global_stream_status", (Reflection.BindingFlags.Instance _
                            Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type(-1) {}, Nothing)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As String
            Return _global_stream_status
        End Function
        
        Public Function ValueType___Expr3Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr3Set(ByVal value As String)
            _global_stream_status = value
        End Sub
        
        Public Sub ValueType___Expr3Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr3Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 4) Then
                Return false
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 4)
                End If
                expectedLocationsCount = 4
                If ((locationReferences(offset + 0).Name <> "_global_timeout_value"  _
                            OrElse (Not (locationReferences(offset + 0).Type Is GetType(String))))) Then
                    Return false
                Else
                    If ((locationReferences(offset + 1).Name <> "_global_stream_status"  _
                                OrElse (Not (locationReferences(offset + 1).Type Is GetType(String))))) Then
                        Return false
                    Else
                        If ((locationReferences(offset + 2).Name <> "_global_servico"  _
                                    OrElse (Not (locationReferences(offset + 2).Type Is GetType(String))))) Then
                            Return false
                        Else
                            If ((locationReferences(offset + 3).Name <> "_global_form_btn"  _
                                        OrElse (Not (locationReferences(offset + 3).Type Is GetType(String))))) Then
                                Return false
                            Else
                                Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
                            End If
                        End If
                    End If
                End If
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Main_Expressions_TypedDataContext1_ForReadOnly
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property _global_timeout_value() As String
            Get
                Return CType(MyBase.GetVariableValue(0+Me.locationsOffset),String)
            End Get
        End Property
        
        Protected ReadOnly Property _global_stream_status() As String
            Get
                Return CType(MyBase.GetVariableValue(1+Me.locationsOffset),String)
            End Get
        End Property
        
        Protected ReadOnly Property _global_servico() As String
            Get
                Return CType(MyBase.GetVariableValue(2+Me.locationsOffset),String)
            End Get
        End Property
        
        Protected ReadOnly Property _global_form_btn() As String
            Get
                Return CType(MyBase.GetVariableValue(3+Me.locationsOffset),String)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 4) Then
                Return false
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 4)
                End If
                expectedLocationsCount = 4
                If ((locationReferences(offset + 0).Name <> "_global_timeout_value"  _
                            OrElse (Not (locationReferences(offset + 0).Type Is GetType(String))))) Then
                    Return false
                Else
                    If ((locationReferences(offset + 1).Name <> "_global_stream_status"  _
                                OrElse (Not (locationReferences(offset + 1).Type Is GetType(String))))) Then
                        Return false
                    Else
                        If ((locationReferences(offset + 2).Name <> "_global_servico"  _
                                    OrElse (Not (locationReferences(offset + 2).Type Is GetType(String))))) Then
                            Return false
                        Else
                            If ((locationReferences(offset + 3).Name <> "_global_form_btn"  _
                                        OrElse (Not (locationReferences(offset + 3).Type Is GetType(String))))) Then
                                Return false
                            Else
                                Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
                            End If
                        End If
                    End If
                End If
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 4) Then
                Return false
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 4)
                End If
                expectedLocationsCount = 4
                Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 4) Then
                Return false
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 4)
                End If
                expectedLocationsCount = 4
                Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext3
        
        Private Shared expectedLocationsCount As Integer
        
        Protected _contador As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4)), GetType(Main_Expressions_TypedDataContext4).GetField("_contador", (Reflection.BindingFlags.Instance _
                            Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)))),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As Integer
            Return _contador
        End Function
        
        Public Function ValueType___Expr4Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr4Set(ByVal value As Integer)
            _contador = value
        End Sub
        
        Public Sub ValueType___Expr4Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr4Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get__global_stream_status", (Reflection.BindingFlags.Instance _
                            Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type(-1) {}, Nothing)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As String
            Return _global_stream_status
        End Function
        
        Public Function ValueType___Expr7Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr7Set(ByVal value As String)
            _global_stream_status = value
        End Sub
        
        Public Sub ValueType___Expr7Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr7Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4)), GetType(Main_Expressions_TypedDataContext4).GetField("_contador", (Reflection.BindingFlags.Instance _
                            Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)))),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr11Get() As Integer
            Return _contador
        End Function
        
        Public Function ValueType___Expr11Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr11Set(ByVal value As Integer)
            _contador = value
        End Sub
        
        Public Sub ValueType___Expr11Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr11Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get__global_stream_status", (Reflection.BindingFlags.Instance _
                            Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type(-1) {}, Nothing)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr12Get() As String
            Return _global_stream_status
        End Function
        
        Public Function ValueType___Expr12Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr12Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr12Set(ByVal value As String)
            _global_stream_status = value
        End Sub
        
        Public Sub ValueType___Expr12Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr12Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            _contador = CType(MyBase.GetVariableValue(4+Me.locationsOffset),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            MyBase.SetVariableValue(4+Me.locationsOffset, _contador)
            MyBase.SetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 5) Then
                Return false
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 5)
                End If
                expectedLocationsCount = 5
                If ((locationReferences(offset + 4).Name <> "_contador"  _
                            OrElse (Not (locationReferences(offset + 4).Type Is GetType(Integer))))) Then
                    Return false
                Else
                    Return Main_Expressions_TypedDataContext3.Validate(locationReferences, false, offset)
                End If
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Main_Expressions_TypedDataContext3_ForReadOnly
        
        Private Shared expectedLocationsCount As Integer
        
        Protected _contador As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Boolean))(System.Linq.Expressions.Expression.LessThan(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions_TypedDataContext4_ForReadOnly).GetField("_contador", (Reflection.BindingFlags.Instance _
                                Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)))),System.Linq.Expressions.Expression.Constant(5, GetType(Integer)),false,Nothing),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As Boolean
            Return (_contador < 5)
        End Function
        
        Public Function ValueType___Expr5Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(Nothing,GetType(String).GetMethod("Concat", (Reflection.BindingFlags.Static _
                                Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type() {GetType(String), GetType(String), GetType(String), GetType(String)}, Nothing),New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("Serviço: ", GetType(String)), System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get__global_servico", (Reflection.BindingFlags.Instance _
                                        Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type(-1) {}, Nothing)), System.Linq.Expressions.Expression.Constant(" | Status: ", GetType(String)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions_TypedDataContext4_ForReadOnly).GetField("_contador", (Reflection.BindingFlags.Instance _
                                                Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)))),GetType(Integer).GetMethod("ToString", (Reflection.BindingFlags.Instance _
                                                Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type(-1) {}, Nothing),New System.Linq.Expressions.Expression(-1) {})}),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As String
            Return String.Concat(New String() {"Serviço: ", _global_servico, " | Status: ", Me._contador.ToString})
        End Function
        
        Public Function ValueType___Expr6Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get__global_stream_status", (Reflection.BindingFlags.Instance _
                                Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)), Nothing, New Type(-1) {}, Nothing)),GetType(Object)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As Object
            Return _global_stream_status
        End Function
        
        Public Function ValueType___Expr8Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Activities.LogLevel)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Activities.LogLevel))(System.Linq.Expressions.Expression.Constant(UiPath.Core.Activities.LogLevel.Info, GetType(UiPath.Core.Activities.LogLevel)),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr9Get() As UiPath.Core.Activities.LogLevel
            Return UiPath.Core.Activities.LogLevel.Info
        End Function
        
        Public Function ValueType___Expr9Get() As UiPath.Core.Activities.LogLevel
            Me.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.AddChecked(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Main_Expressions_TypedDataContext4_ForReadOnly).GetField("_contador", (Reflection.BindingFlags.Instance _
                                Or (Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)))),System.Linq.Expressions.Expression.Constant(1, GetType(Integer))),New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(lambda)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr10Get() As Integer
            Return (_contador + 1)
        End Function
        
        Public Function ValueType___Expr10Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        Protected Overrides Sub GetValueTypeValues()
            _contador = CType(MyBase.GetVariableValue(4+Me.locationsOffset),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 5) Then
                Return false
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 5)
                End If
                expectedLocationsCount = 5
                If ((locationReferences(offset + 4).Name <> "_contador"  _
                            OrElse (Not (locationReferences(offset + 4).Type Is GetType(Integer))))) Then
                    Return false
                Else
                    Return Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, false, offset)
                End If
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext5
        Inherits Main_Expressions_TypedDataContext2
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 4) Then
                Return false
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 4)
                End If
                expectedLocationsCount = 4
                Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext5_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        Private Shared expectedLocationsCount As Integer
        
        Private locationsOffset As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal activityContext As Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Activities.ActivityContext, ByVal compiledRoot As Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 4) Then
                Return false
            Else
                If validateLocationCount Then
                    offset = (locationReferences.Count - 4)
                End If
                expectedLocationsCount = 4
                Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
            End If
        End Function
    End Class
End Class
