''' <summary>
''' The accessory editor. The load, save, report, lookup and help logic it shares with the other
''' item editors is in ItemEditor; this form keeps its event handlers and its lists.
''' </summary>
Public Class FAccessory
    ''' <summary>
    ''' An ItemID of 0 means the item has not been saved yet.
    ''' </summary>
    Private ItemID As Integer = 0
    Private ItemType As Globals.tabletype = Globals.tabletype.accessory

    ''' <summary>
    ''' FMain also builds this form only to walk the Tags of its controls, so nothing here may
    ''' touch the data.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' True to open the item with Id as a copy: Save then creates a new item.
    ''' </summary>
    Public Property Duplicate As Boolean

    Public Property Id() As Integer
        Get
            Return ItemID
        End Get
        Set(ByVal value As Integer)
            ItemID = value
            ' The filmstrip page follows the item id.
            Me.FilmstripWrapper1.PageIndex = value
        End Set
    End Property

    Private Sub FAccessory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' For example, with Id 0 the title becomes "<product> - New Accessory".
        ItemEditor.LoadEditor(Me, ItemType, Me.Id, Me.Duplicate, Me.txtName, Me.DateControl1, Me.ToolTip1, AddressOf BindLists)
        ' A duplicate keeps the loaded values but is saved as a new item.
        If Me.Duplicate Then Me.Id = 0
    End Sub

    ''' <summary>
    ''' Binds the list combos; ItemEditor.LoadEditor calls this while the form loads.
    ''' </summary>
    Private Sub BindLists()
        With Globals.StorageData
            ItemEditor.BindList(cboManufacturer, .GetAccessoryManufacturersTable())
            ItemEditor.BindList(cboType, .GetListAccessoryTypesTable())
            ItemEditor.BindList(cboCondition, .GetConditionsTable())
            ItemEditor.BindList(cboStatus, .GetStatusTypesTable())
            ItemEditor.BindList(cboStorageLocation, .GetListStorageLocationTable())
        End With
    End Sub

    Private Sub ShowItemHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click, Me.HelpRequested
        ItemEditor.ShowHelp(Me)
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ItemEditor.LookUp(Me, CType(sender, Button))
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ItemEditor.Save(Me, ItemType, ItemID, Me.txtName)
        ' DialogResult is set before Close so the caller sees OK. Discard closes without it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ItemEditor.ShowReport(Me, ItemType, Me.txtName)
    End Sub

End Class
