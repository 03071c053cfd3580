Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("project1DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class project1DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableDetail_Export As Detail_ExportDataTable
    
    Private tableDetail_Import As Detail_ImportDataTable
    
    Private tableexport_device As export_deviceDataTable
    
    Private tableH_Res_Detail As H_Res_DetailDataTable
    
    Private tableimport_device As import_deviceDataTable
    
    Private tableLogin_History As Login_HistoryDataTable
    
    Private tableLogout_History As Logout_HistoryDataTable
    
    Private tablemDevice As mDeviceDataTable
    
    Private tablemHealt As mHealtDataTable
    
    Private tablemOfficer As mOfficerDataTable
    
    Private tablemPersonal As mPersonalDataTable
    
    Private tablemRestaurant As mRestaurantDataTable
    
    Private tableRes_Healt As Res_HealtDataTable
    
    Private tableRunEx_Device As RunEx_DeviceDataTable
    
    Private tabletb_import As tb_importDataTable
    
    Private tableType_Dv As Type_DvDataTable
    
    Private tableuser_login As user_loginDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("Detail_Export")) Is Nothing) Then
                MyBase.Tables.Add(New Detail_ExportDataTable(ds.Tables("Detail_Export")))
            End If
            If (Not (ds.Tables("Detail_Import")) Is Nothing) Then
                MyBase.Tables.Add(New Detail_ImportDataTable(ds.Tables("Detail_Import")))
            End If
            If (Not (ds.Tables("export_device")) Is Nothing) Then
                MyBase.Tables.Add(New export_deviceDataTable(ds.Tables("export_device")))
            End If
            If (Not (ds.Tables("H_Res_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New H_Res_DetailDataTable(ds.Tables("H_Res_Detail")))
            End If
            If (Not (ds.Tables("import_device")) Is Nothing) Then
                MyBase.Tables.Add(New import_deviceDataTable(ds.Tables("import_device")))
            End If
            If (Not (ds.Tables("Login_History")) Is Nothing) Then
                MyBase.Tables.Add(New Login_HistoryDataTable(ds.Tables("Login_History")))
            End If
            If (Not (ds.Tables("Logout_History")) Is Nothing) Then
                MyBase.Tables.Add(New Logout_HistoryDataTable(ds.Tables("Logout_History")))
            End If
            If (Not (ds.Tables("mDevice")) Is Nothing) Then
                MyBase.Tables.Add(New mDeviceDataTable(ds.Tables("mDevice")))
            End If
            If (Not (ds.Tables("mHealt")) Is Nothing) Then
                MyBase.Tables.Add(New mHealtDataTable(ds.Tables("mHealt")))
            End If
            If (Not (ds.Tables("mOfficer")) Is Nothing) Then
                MyBase.Tables.Add(New mOfficerDataTable(ds.Tables("mOfficer")))
            End If
            If (Not (ds.Tables("mPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New mPersonalDataTable(ds.Tables("mPersonal")))
            End If
            If (Not (ds.Tables("mRestaurant")) Is Nothing) Then
                MyBase.Tables.Add(New mRestaurantDataTable(ds.Tables("mRestaurant")))
            End If
            If (Not (ds.Tables("Res_Healt")) Is Nothing) Then
                MyBase.Tables.Add(New Res_HealtDataTable(ds.Tables("Res_Healt")))
            End If
            If (Not (ds.Tables("RunEx_Device")) Is Nothing) Then
                MyBase.Tables.Add(New RunEx_DeviceDataTable(ds.Tables("RunEx_Device")))
            End If
            If (Not (ds.Tables("tb_import")) Is Nothing) Then
                MyBase.Tables.Add(New tb_importDataTable(ds.Tables("tb_import")))
            End If
            If (Not (ds.Tables("Type_Dv")) Is Nothing) Then
                MyBase.Tables.Add(New Type_DvDataTable(ds.Tables("Type_Dv")))
            End If
            If (Not (ds.Tables("user_login")) Is Nothing) Then
                MyBase.Tables.Add(New user_loginDataTable(ds.Tables("user_login")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Detail_Export() As Detail_ExportDataTable
        Get
            Return Me.tableDetail_Export
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Detail_Import() As Detail_ImportDataTable
        Get
            Return Me.tableDetail_Import
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property export_device() As export_deviceDataTable
        Get
            Return Me.tableexport_device
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property H_Res_Detail() As H_Res_DetailDataTable
        Get
            Return Me.tableH_Res_Detail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property import_device() As import_deviceDataTable
        Get
            Return Me.tableimport_device
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Login_History() As Login_HistoryDataTable
        Get
            Return Me.tableLogin_History
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Logout_History() As Logout_HistoryDataTable
        Get
            Return Me.tableLogout_History
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mDevice() As mDeviceDataTable
        Get
            Return Me.tablemDevice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mHealt() As mHealtDataTable
        Get
            Return Me.tablemHealt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mOfficer() As mOfficerDataTable
        Get
            Return Me.tablemOfficer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mPersonal() As mPersonalDataTable
        Get
            Return Me.tablemPersonal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property mRestaurant() As mRestaurantDataTable
        Get
            Return Me.tablemRestaurant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Res_Healt() As Res_HealtDataTable
        Get
            Return Me.tableRes_Healt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RunEx_Device() As RunEx_DeviceDataTable
        Get
            Return Me.tableRunEx_Device
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tb_import() As tb_importDataTable
        Get
            Return Me.tabletb_import
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Type_Dv() As Type_DvDataTable
        Get
            Return Me.tableType_Dv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property user_login() As user_loginDataTable
        Get
            Return Me.tableuser_login
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As project1DataSet = CType(MyBase.Clone,project1DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Detail_Export")) Is Nothing) Then
                MyBase.Tables.Add(New Detail_ExportDataTable(ds.Tables("Detail_Export")))
            End If
            If (Not (ds.Tables("Detail_Import")) Is Nothing) Then
                MyBase.Tables.Add(New Detail_ImportDataTable(ds.Tables("Detail_Import")))
            End If
            If (Not (ds.Tables("export_device")) Is Nothing) Then
                MyBase.Tables.Add(New export_deviceDataTable(ds.Tables("export_device")))
            End If
            If (Not (ds.Tables("H_Res_Detail")) Is Nothing) Then
                MyBase.Tables.Add(New H_Res_DetailDataTable(ds.Tables("H_Res_Detail")))
            End If
            If (Not (ds.Tables("import_device")) Is Nothing) Then
                MyBase.Tables.Add(New import_deviceDataTable(ds.Tables("import_device")))
            End If
            If (Not (ds.Tables("Login_History")) Is Nothing) Then
                MyBase.Tables.Add(New Login_HistoryDataTable(ds.Tables("Login_History")))
            End If
            If (Not (ds.Tables("Logout_History")) Is Nothing) Then
                MyBase.Tables.Add(New Logout_HistoryDataTable(ds.Tables("Logout_History")))
            End If
            If (Not (ds.Tables("mDevice")) Is Nothing) Then
                MyBase.Tables.Add(New mDeviceDataTable(ds.Tables("mDevice")))
            End If
            If (Not (ds.Tables("mHealt")) Is Nothing) Then
                MyBase.Tables.Add(New mHealtDataTable(ds.Tables("mHealt")))
            End If
            If (Not (ds.Tables("mOfficer")) Is Nothing) Then
                MyBase.Tables.Add(New mOfficerDataTable(ds.Tables("mOfficer")))
            End If
            If (Not (ds.Tables("mPersonal")) Is Nothing) Then
                MyBase.Tables.Add(New mPersonalDataTable(ds.Tables("mPersonal")))
            End If
            If (Not (ds.Tables("mRestaurant")) Is Nothing) Then
                MyBase.Tables.Add(New mRestaurantDataTable(ds.Tables("mRestaurant")))
            End If
            If (Not (ds.Tables("Res_Healt")) Is Nothing) Then
                MyBase.Tables.Add(New Res_HealtDataTable(ds.Tables("Res_Healt")))
            End If
            If (Not (ds.Tables("RunEx_Device")) Is Nothing) Then
                MyBase.Tables.Add(New RunEx_DeviceDataTable(ds.Tables("RunEx_Device")))
            End If
            If (Not (ds.Tables("tb_import")) Is Nothing) Then
                MyBase.Tables.Add(New tb_importDataTable(ds.Tables("tb_import")))
            End If
            If (Not (ds.Tables("Type_Dv")) Is Nothing) Then
                MyBase.Tables.Add(New Type_DvDataTable(ds.Tables("Type_Dv")))
            End If
            If (Not (ds.Tables("user_login")) Is Nothing) Then
                MyBase.Tables.Add(New user_loginDataTable(ds.Tables("user_login")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDetail_Export = CType(MyBase.Tables("Detail_Export"),Detail_ExportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetail_Export) Is Nothing) Then
                Me.tableDetail_Export.InitVars
            End If
        End If
        Me.tableDetail_Import = CType(MyBase.Tables("Detail_Import"),Detail_ImportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDetail_Import) Is Nothing) Then
                Me.tableDetail_Import.InitVars
            End If
        End If
        Me.tableexport_device = CType(MyBase.Tables("export_device"),export_deviceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableexport_device) Is Nothing) Then
                Me.tableexport_device.InitVars
            End If
        End If
        Me.tableH_Res_Detail = CType(MyBase.Tables("H_Res_Detail"),H_Res_DetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableH_Res_Detail) Is Nothing) Then
                Me.tableH_Res_Detail.InitVars
            End If
        End If
        Me.tableimport_device = CType(MyBase.Tables("import_device"),import_deviceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableimport_device) Is Nothing) Then
                Me.tableimport_device.InitVars
            End If
        End If
        Me.tableLogin_History = CType(MyBase.Tables("Login_History"),Login_HistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogin_History) Is Nothing) Then
                Me.tableLogin_History.InitVars
            End If
        End If
        Me.tableLogout_History = CType(MyBase.Tables("Logout_History"),Logout_HistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogout_History) Is Nothing) Then
                Me.tableLogout_History.InitVars
            End If
        End If
        Me.tablemDevice = CType(MyBase.Tables("mDevice"),mDeviceDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemDevice) Is Nothing) Then
                Me.tablemDevice.InitVars
            End If
        End If
        Me.tablemHealt = CType(MyBase.Tables("mHealt"),mHealtDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemHealt) Is Nothing) Then
                Me.tablemHealt.InitVars
            End If
        End If
        Me.tablemOfficer = CType(MyBase.Tables("mOfficer"),mOfficerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemOfficer) Is Nothing) Then
                Me.tablemOfficer.InitVars
            End If
        End If
        Me.tablemPersonal = CType(MyBase.Tables("mPersonal"),mPersonalDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemPersonal) Is Nothing) Then
                Me.tablemPersonal.InitVars
            End If
        End If
        Me.tablemRestaurant = CType(MyBase.Tables("mRestaurant"),mRestaurantDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemRestaurant) Is Nothing) Then
                Me.tablemRestaurant.InitVars
            End If
        End If
        Me.tableRes_Healt = CType(MyBase.Tables("Res_Healt"),Res_HealtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRes_Healt) Is Nothing) Then
                Me.tableRes_Healt.InitVars
            End If
        End If
        Me.tableRunEx_Device = CType(MyBase.Tables("RunEx_Device"),RunEx_DeviceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRunEx_Device) Is Nothing) Then
                Me.tableRunEx_Device.InitVars
            End If
        End If
        Me.tabletb_import = CType(MyBase.Tables("tb_import"),tb_importDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletb_import) Is Nothing) Then
                Me.tabletb_import.InitVars
            End If
        End If
        Me.tableType_Dv = CType(MyBase.Tables("Type_Dv"),Type_DvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableType_Dv) Is Nothing) Then
                Me.tableType_Dv.InitVars
            End If
        End If
        Me.tableuser_login = CType(MyBase.Tables("user_login"),user_loginDataTable)
        If (initTable = true) Then
            If (Not (Me.tableuser_login) Is Nothing) Then
                Me.tableuser_login.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "project1DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/project1DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDetail_Export = New Detail_ExportDataTable()
        MyBase.Tables.Add(Me.tableDetail_Export)
        Me.tableDetail_Import = New Detail_ImportDataTable()
        MyBase.Tables.Add(Me.tableDetail_Import)
        Me.tableexport_device = New export_deviceDataTable()
        MyBase.Tables.Add(Me.tableexport_device)
        Me.tableH_Res_Detail = New H_Res_DetailDataTable()
        MyBase.Tables.Add(Me.tableH_Res_Detail)
        Me.tableimport_device = New import_deviceDataTable()
        MyBase.Tables.Add(Me.tableimport_device)
        Me.tableLogin_History = New Login_HistoryDataTable()
        MyBase.Tables.Add(Me.tableLogin_History)
        Me.tableLogout_History = New Logout_HistoryDataTable()
        MyBase.Tables.Add(Me.tableLogout_History)
        Me.tablemDevice = New mDeviceDataTable()
        MyBase.Tables.Add(Me.tablemDevice)
        Me.tablemHealt = New mHealtDataTable()
        MyBase.Tables.Add(Me.tablemHealt)
        Me.tablemOfficer = New mOfficerDataTable()
        MyBase.Tables.Add(Me.tablemOfficer)
        Me.tablemPersonal = New mPersonalDataTable()
        MyBase.Tables.Add(Me.tablemPersonal)
        Me.tablemRestaurant = New mRestaurantDataTable()
        MyBase.Tables.Add(Me.tablemRestaurant)
        Me.tableRes_Healt = New Res_HealtDataTable()
        MyBase.Tables.Add(Me.tableRes_Healt)
        Me.tableRunEx_Device = New RunEx_DeviceDataTable()
        MyBase.Tables.Add(Me.tableRunEx_Device)
        Me.tabletb_import = New tb_importDataTable()
        MyBase.Tables.Add(Me.tabletb_import)
        Me.tableType_Dv = New Type_DvDataTable()
        MyBase.Tables.Add(Me.tableType_Dv)
        Me.tableuser_login = New user_loginDataTable()
        MyBase.Tables.Add(Me.tableuser_login)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetail_Export() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDetail_Import() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeexport_device() As Boolean
        Return false
    End Function
        
End Class
