Namespace Valrador.DataSet2TableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QryFeeHeadTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "QryFeeHead"
            tableMapping.ColumnMappings.Add("FirmId", "FirmId")
            tableMapping.ColumnMappings.Add("Head01", "Head01")
            tableMapping.ColumnMappings.Add("PayMode01", "PayMode01")
            tableMapping.ColumnMappings.Add("Head02", "Head02")
            tableMapping.ColumnMappings.Add("PayMode02", "PayMode02")
            tableMapping.ColumnMappings.Add("Head03", "Head03")
            tableMapping.ColumnMappings.Add("PayMode03", "PayMode03")
            tableMapping.ColumnMappings.Add("Head04", "Head04")
            tableMapping.ColumnMappings.Add("PayMode04", "PayMode04")
            tableMapping.ColumnMappings.Add("Head05", "Head05")
            tableMapping.ColumnMappings.Add("PayMode05", "PayMode05")
            tableMapping.ColumnMappings.Add("Head06", "Head06")
            tableMapping.ColumnMappings.Add("PayMode06", "PayMode06")
            tableMapping.ColumnMappings.Add("Head07", "Head07")
            tableMapping.ColumnMappings.Add("PayMode07", "PayMode07")
            tableMapping.ColumnMappings.Add("Head08", "Head08")
            tableMapping.ColumnMappings.Add("PayMode08", "PayMode08")
            tableMapping.ColumnMappings.Add("Head09", "Head09")
            tableMapping.ColumnMappings.Add("PayMode09", "PayMode09")
            tableMapping.ColumnMappings.Add("Head10", "Head10")
            tableMapping.ColumnMappings.Add("PayMode10", "PayMode10")
            tableMapping.ColumnMappings.Add("Head11", "Head11")
            tableMapping.ColumnMappings.Add("PayMode11", "PayMode11")
            tableMapping.ColumnMappings.Add("Head12", "Head12")
            tableMapping.ColumnMappings.Add("PayMode12", "PayMode12")
            tableMapping.ColumnMappings.Add("Head13", "Head13")
            tableMapping.ColumnMappings.Add("PayMode13", "PayMode13")
            tableMapping.ColumnMappings.Add("Head14", "Head14")
            tableMapping.ColumnMappings.Add("PayMode14", "PayMode14")
            tableMapping.ColumnMappings.Add("Head15", "Head15")
            tableMapping.ColumnMappings.Add("PayMode15", "PayMode15")
            tableMapping.ColumnMappings.Add("Head16", "Head16")
            tableMapping.ColumnMappings.Add("PayMode16", "PayMode16")
            tableMapping.ColumnMappings.Add("Head17", "Head17")
            tableMapping.ColumnMappings.Add("PayMode17", "PayMode17")
            tableMapping.ColumnMappings.Add("Head18", "Head18")
            tableMapping.ColumnMappings.Add("PayMode18", "PayMode18")
            tableMapping.ColumnMappings.Add("Head19", "Head19")
            tableMapping.ColumnMappings.Add("PayMode19", "PayMode19")
            tableMapping.ColumnMappings.Add("Head20", "Head20")
            tableMapping.ColumnMappings.Add("PayMode20", "PayMode20")
            tableMapping.ColumnMappings.Add("Head21", "Head21")
            tableMapping.ColumnMappings.Add("PayMode21", "PayMode21")
            tableMapping.ColumnMappings.Add("Head22", "Head22")
            tableMapping.ColumnMappings.Add("PayMode22", "PayMode22")
            tableMapping.ColumnMappings.Add("Head23", "Head23")
            tableMapping.ColumnMappings.Add("PayMode23", "PayMode23")
            tableMapping.ColumnMappings.Add("Head24", "Head24")
            tableMapping.ColumnMappings.Add("PayMode24", "PayMode24")
            tableMapping.ColumnMappings.Add("Head25", "Head25")
            tableMapping.ColumnMappings.Add("PayMode25", "PayMode25")
            tableMapping.ColumnMappings.Add("Head26", "Head26")
            tableMapping.ColumnMappings.Add("PayMode26", "PayMode26")
            tableMapping.ColumnMappings.Add("Head27", "Head27")
            tableMapping.ColumnMappings.Add("PayMode27", "PayMode27")
            tableMapping.ColumnMappings.Add("Head28", "Head28")
            tableMapping.ColumnMappings.Add("PayMode28", "PayMode28")
            tableMapping.ColumnMappings.Add("Head29", "Head29")
            tableMapping.ColumnMappings.Add("PayMode29", "PayMode29")
            tableMapping.ColumnMappings.Add("Head30", "Head30")
            tableMapping.ColumnMappings.Add("PayMode30", "PayMode30")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = My.MySettings.Default.ReportsConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT FirmId, Head01, PayMode01, Head02, PayMode02, Head03, PayMode03, Head04, "& _ 
                "PayMode04, Head05, PayMode05, Head06, PayMode06, Head07, PayMode07, Head08, PayM"& _ 
                "ode08, Head09, PayMode09, Head10, PayMode10, Head11, PayMode11, Head12, PayMode1"& _ 
                "2, Head13, PayMode13, Head14, PayMode14, Head15, PayMode15, Head16, PayMode16, H"& _ 
                "ead17, PayMode17, Head18, PayMode18, Head19, PayMode19, Head20, PayMode20, Head2"& _ 
                "1, PayMode21, Head22, PayMode22, Head23, PayMode23, Head24, PayMode24, Head25, P"& _ 
                "ayMode25, Head26, PayMode26, Head27, PayMode27, Head28, PayMode28, Head29, PayMo"& _ 
                "de29, Head30, PayMode30 FROM QryFeeHead"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet2.QryFeeHeadDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet2.QryFeeHeadDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet2.QryFeeHeadDataTable = New DataSet2.QryFeeHeadDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
