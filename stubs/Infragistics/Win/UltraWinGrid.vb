' Stand-in for Infragistics' UltraCombo and the grid layout settings it carries, built on
' System.Windows.Forms' ComboBox. The layout, band and column objects keep what they are given.
Imports System.ComponentModel
Imports System.Globalization

Namespace Global.Infragistics.Win.UltraWinGrid

    Public Enum CellClickAction
        EditAndSelectText = 1
    End Enum

    Public Enum HeaderClickAction
        SortMulti = 1
    End Enum

    Public Enum ScrollBounds
        ScrollToFill = 1
    End Enum

    Public Enum ScrollStyle
        Immediate = 1
    End Enum

    Public Enum ViewStyleBand
        OutlookGroupBy = 1
    End Enum

    Public Enum UltraComboStyle
        DropDown
        DropDownList
    End Enum

    ''' <summary>
    ''' Nothing in this stub reads these layout, override, group-by and band settings, so changing
    ''' them has no effect on screen, unlike Infragistics' UltraGridLayout, which sets how the
    ''' drop-down grid looks.
    ''' </summary>
    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyleBand As ViewStyleBand
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
        Public Property PromptAppearance As Appearance
    End Class

    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property TemplateAddRowAppearance As Appearance
    End Class

    Public Class UltraGridBand
        Public ReadOnly Property Key As String
        Public ReadOnly Property ParentIndex As Integer
        Public ReadOnly Property Columns As New UltraGridColumnsCollection

        Public Sub New(key As String, parentIndex As Integer)
            Me.Key = key
            Me.ParentIndex = parentIndex
        End Sub
    End Class

    Public Class UltraGridColumnsCollection
        Inherits List(Of UltraGridColumn)

        Public Overloads Sub AddRange(columns As Object())
            For Each c In columns
                Add(CType(c, UltraGridColumn))
            Next
        End Sub
    End Class

    Public Class UltraGridColumn
        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As New UltraGridColumnHeader
        Public Property Hidden As Boolean
        Public Property Width As Integer

        Public Sub New(key As String)
            Me.Key = key
        End Sub
    End Class

    Public Class UltraGridColumnHeader
        Public Property VisiblePosition As Integer
    End Class

    ''' <summary>
    ''' A drop-down list over DataSource (a BindingSource, a list or a table) showing DisplayMember.
    ''' It keeps its own copy of the rows and never moves the source's position, so several combos
    ''' can share one BindingSource. The copy is rebuilt after the source raises ListChanged (lazily:
    ''' at the next read of Value/Text or on the message loop) and on DataBind(); the choice is
    ''' kept through a rebuild while its value is still in the list.
    ''' Value: the chosen row's ValueMember value, Nothing when none; setting it chooses the row whose
    ''' value reads the same as a string, Nothing or an unknown value clears the choice.
    ''' Text: the chosen row's DisplayMember text, "" when none; setting it chooses the row showing
    ''' that text, ignoring case, unknown text clears the choice.
    ''' ReadOnly stops the user, not code. DropDownStyle and CharacterCasing are kept only.
    ''' </summary>
    Public Class UltraCombo
        Inherits UserControl
        Implements ISupportInitialize

        Private Class Row
            Public Value As Object
            Public Text As String
            Public Overrides Function ToString() As String
                Return Text
            End Function
        End Class

        ''' <summary>
        ''' The drop-down is a plain ComboBox list that shows only each row's display text, whereas
        ''' Infragistics' UltraCombo drops down a grid with the source's columns.
        ''' </summary>
        Private ReadOnly box As New ComboBox With {.Dock = DockStyle.Fill, .DropDownStyle = ComboBoxStyle.DropDownList}
        Private ReadOnly rows As New List(Of Row)
        Private _source As Object
        Private _list As IList
        Private _displayMember As String = ""
        Private _valueMember As String = ""
        Private _chosen As Object
        Private _index As Integer = -1
        Private _dirty, _posted, _syncing As Boolean

        Public Property CharacterCasing As CharacterCasing
        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property DropDownStyle As UltraComboStyle
        Public Property [ReadOnly] As Boolean

        Public Sub New()
            Controls.Add(box)
            Height = box.Height
            AddHandler box.SelectedIndexChanged, AddressOf BoxSelected
            AddHandler box.DropDown, Sub() EnsureList()
            AddHandler box.KeyDown, AddressOf BoxKeyDown
        End Sub

        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                Dim old = TryCast(_list, IBindingList)
                If old IsNot Nothing Then RemoveHandler old.ListChanged, AddressOf SourceChanged
                _source = value
                _list = If(TypeOf value Is IListSource, CType(value, IListSource).GetList(), TryCast(value, IList))
                Dim bl = TryCast(_list, IBindingList)
                If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf SourceChanged
                MarkDirty()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                MarkDirty()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                MarkDirty()
            End Set
        End Property

        <Browsable(False)>
        Public Property Value As Object
            Get
                EnsureList()
                Return _chosen
            End Get
            Set(value As Object)
                EnsureList()
                Choose(IndexOfValue(value))
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                If rows Is Nothing Then Return "" ' the base constructor may ask before the fields exist
                EnsureList()
                Return If(_index < 0, "", rows(_index).Text)
            End Get
            Set(value As String)
                If rows Is Nothing Then Return
                EnsureList()
                Choose(IndexOfText(value))
            End Set
        End Property

        ''' <summary>Reads the rows from the source again now.</summary>
        Public Sub DataBind()
            Rebuild()
        End Sub

        Private Sub SourceChanged(sender As Object, e As ListChangedEventArgs)
            MarkDirty()
        End Sub

        Private Sub MarkDirty()
            _dirty = True
            If IsHandleCreated AndAlso Not _posted Then
                _posted = True
                BeginInvoke(New MethodInvoker(Sub()
                                                  _posted = False
                                                  If Not IsDisposed Then EnsureList()
                                              End Sub))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _posted = False
            EnsureList()
        End Sub

        Private Sub EnsureList()
            If _dirty Then Rebuild()
        End Sub

        Private Sub Rebuild()
            _dirty = False
            rows.Clear()
            Try
                If _list IsNot Nothing Then
                    Dim typed = TryCast(_list, ITypedList)
                    Dim props = If(typed Is Nothing, Nothing, typed.GetItemProperties(Nothing))
                    For Each item As Object In _list
                        Dim key = Member(item, props, _valueMember)
                        Dim shown = If(_displayMember = "" AndAlso _valueMember <> "", key, Member(item, props, _displayMember))
                        rows.Add(New Row With {.Value = If(_valueMember = "", shown, key), .Text = If(Convert.ToString(shown), "")})
                    Next
                End If
            Catch ex As Exception
                ' A source that cannot be read yet (e.g. still initialising) shows as empty.
            End Try
            _index = IndexOfValue(_chosen)
            If _index < 0 Then _chosen = Nothing
            _syncing = True
            box.BeginUpdate()
            box.Items.Clear()
            box.Items.AddRange(rows.ToArray())
            box.EndUpdate()
            _syncing = False
            ShowChoice()
        End Sub

        Private Shared Function Member(item As Object, props As PropertyDescriptorCollection, name As String) As Object
            If name = "" Then Return item
            Dim pd = If(props Is Nothing, Nothing, props.Find(name, True))
            If pd Is Nothing Then pd = TypeDescriptor.GetProperties(item).Find(name, True)
            If pd Is Nothing Then Return Nothing
            Dim v = pd.GetValue(item)
            Return If(TypeOf v Is DBNull, Nothing, v)
        End Function

        Private Function IndexOfValue(v As Object) As Integer
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return -1
            Dim s = Convert.ToString(v, CultureInfo.InvariantCulture).Trim()
            Return rows.FindIndex(Function(r) r.Value IsNot Nothing AndAlso
                                      String.Equals(Convert.ToString(r.Value, CultureInfo.InvariantCulture).Trim(), s, StringComparison.Ordinal))
        End Function

        Private Function IndexOfText(t As String) As Integer
            If t Is Nothing OrElse t.Trim() = "" Then Return -1
            Return rows.FindIndex(Function(r) String.Equals(r.Text.Trim(), t.Trim(), StringComparison.CurrentCultureIgnoreCase))
        End Function

        Private Sub Choose(i As Integer)
            Dim changed = i <> _index
            _index = i
            _chosen = If(i < 0, Nothing, rows(i).Value)
            ShowChoice()
            If changed Then OnTextChanged(EventArgs.Empty)
        End Sub

        Private Sub ShowChoice()
            _syncing = True
            If box.SelectedIndex <> _index Then box.SelectedIndex = _index
            _syncing = False
        End Sub

        Private Sub BoxSelected(sender As Object, e As EventArgs)
            If _syncing Then Return
            If [ReadOnly] Then ShowChoice() Else Choose(box.SelectedIndex)
        End Sub

        Private Sub BoxKeyDown(sender As Object, e As KeyEventArgs)
            If (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back) AndAlso Not [ReadOnly] Then
                Choose(-1)
                e.Handled = True
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            Dim bl = TryCast(_list, IBindingList)
            If disposing AndAlso bl IsNot Nothing Then RemoveHandler bl.ListChanged, AddressOf SourceChanged
            MyBase.Dispose(disposing)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
