
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("VelmeRioDataSet")>  _
Partial Public Class VelmeRioDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.DataSetName = "VelmeRioDataSet"
        MyBase.Tables.Add(New VelmeRioTBLDataTable())
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property VelmeRioTBL() As VelmeRioTBLDataTable
        Get
            Return CType(MyBase.Tables("VelmeRioTBL"),VelmeRioTBLDataTable)
        End Get
    End Property
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class VelmeRioTBLDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VelmeRioTBL"
            Dim columnTutorID As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("TutorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnTutorID)
            For Each columnName As String In New String() {"AppName", "AppGroup", "AppChapterNo", "AppChapterName", "AppDescription", "AppLink", "AppSearchAnyWhere", "SimularApp01", "SimularLink01", "SimularApp02", "SimularLink02", "SimularApp03", "SimularLink03", "SimularApp04", "SimularLink04", "SimularApp05", "SimularLink05"}
                MyBase.Columns.Add(New Global.System.Data.DataColumn(columnName, GetType(String), Nothing, Global.System.Data.MappingType.Element))
            Next
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnTutorID}, true))
            columnTutorID.AutoIncrement = true
            columnTutorID.AutoIncrementSeed = -1
            columnTutorID.AutoIncrementStep = -1
            columnTutorID.AllowDBNull = false
            columnTutorID.ReadOnly = true
            columnTutorID.Unique = true
        End Sub
    End Class
End Class
