Option Strict On
Option Explicit On
' The table adapters of DBkylbDS. They stand in for the Jet OLE DB adapters that read the Access
' file vbfdat8_2003.mdb: no Jet engine exists under Mono on Linux, so the table is kept as the
' DataSet's own XML (vbfdat8_2003.xml) in the same DataDirectory that the connection string in
' My.Settings names.

Namespace DBkylbDSTableAdapters

    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class fysikaliskadataTableAdapter
        Inherits System.ComponentModel.Component

        Private _clearBeforeFill As Boolean = True

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        ''' <summary>
        ''' The data file's name relative to a folder: the connection string's Data Source with
        ''' |DataDirectory| taken away and .xml for .mdb, e.g. "\vbfdat8_2003.xml".
        ''' </summary>
        Private Shared Function DataFileName() As String
            Dim builder As New System.Data.Common.DbConnectionStringBuilder()
            builder.ConnectionString = Global.kylbeh30B.My.MySettings.Default.vbfdat8_2003ConnectionString
            Return System.IO.Path.ChangeExtension(CStr(builder("Data Source")), ".xml").Replace("|DataDirectory|", "")
        End Function

        ''' <summary>
        ''' The data file in DataDirectory. On first use it is copied there from the file that
        ''' the build places beside the program.
        ''' </summary>
        Private Shared Function DataFile() As String
            Dim file As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory")) & DataFileName()
            If Not System.IO.File.Exists(file) Then
                System.IO.Directory.CreateDirectory(CStr(AppDomain.CurrentDomain.GetData("DataDirectory")))
                System.IO.File.Copy(AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c, "\"c) & DataFileName(), file)
            End If
            Return file
        End Function

        Public Overridable Function Fill(ByVal dataTable As DBkylbDS.fysikaliskadataDataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Dim before As Integer = dataTable.Rows.Count
            dataTable.ReadXml(DataFile())
            dataTable.AcceptChanges()
            Return dataTable.Rows.Count - before
        End Function

        ''' <summary>
        ''' Saves every inserted, changed and deleted row. New rows carry the keys -1, -2, … from
        ''' the table's counter; here each gets the next free positive key, as the database's
        ''' counter field gives it.
        ''' </summary>
        Public Overridable Function Update(ByVal dataTable As DBkylbDS.fysikaliskadataDataTable) As Integer
            Dim changes As Integer = 0
            Dim nextKey As Integer = 1
            For Each row As DataRow In dataTable.Rows
                If row.RowState <> DataRowState.Added Then
                    Dim version As DataRowVersion = If(row.RowState = DataRowState.Deleted, DataRowVersion.Original, DataRowVersion.Current)
                    nextKey = Math.Max(nextKey, CInt(row(dataTable.PostKeyColumn, version)) + 1)
                End If
            Next
            For Each row As DataRow In dataTable.Rows
                If row.RowState = DataRowState.Added Then
                    row(dataTable.PostKeyColumn) = nextKey
                    nextKey += 1
                End If
                If row.RowState <> DataRowState.Unchanged Then changes += 1
            Next
            dataTable.AcceptChanges()
            dataTable.WriteXml(DataFile(), XmlWriteMode.WriteSchema)
            Return changes
        End Function
    End Class

    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"), System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Private _updateOrder As UpdateOrderOption

        Private _fysikaliskadataTableAdapter As fysikaliskadataTableAdapter

        Private _backupDataSetBeforeUpdate As Boolean

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set(ByVal value As UpdateOrderOption)
                Me._updateOrder = value
            End Set
        End Property

        Public Property fysikaliskadataTableAdapter() As fysikaliskadataTableAdapter
            Get
                Return Me._fysikaliskadataTableAdapter
            End Get
            Set(ByVal value As fysikaliskadataTableAdapter)
                Me._fysikaliskadataTableAdapter = value
            End Set
        End Property

        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set(ByVal value As Boolean)
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
