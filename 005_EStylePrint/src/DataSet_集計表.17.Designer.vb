Option Strict Off
Option Explicit On

Partial Public Class DataSet_集計表
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_国保総括表RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_国保総括表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_国保連総括集計表RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_国保連総括集計表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_子ども一覧表RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_子ども一覧表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_後期総括表RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_後期総括表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_支給申請総括票1RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_支給申請総括票1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_支給申請総括票2RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_支給申請総括票2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_日別RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_日別RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_福祉一覧表RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_福祉一覧表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_福祉総括表RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_福祉総括表RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub tbl集計表_総計RowChangeEventHandler(ByVal sender As Object, ByVal e As tbl集計表_総計RowChangeEvent)
    
End Class
