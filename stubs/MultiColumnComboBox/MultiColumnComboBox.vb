' Stand-in for Edneeis.Controls.MultiColumnComboBox: a ComboBox whose drop-down list shows several
' columns of its DataSource side by side (owner-drawn), with an optional header above the first
' item. The edit part shows the DisplayMember as a plain ComboBox does.
'
' Columns come from the forms' .resx files as MultiColumnComboBox.Column entries, through the
' Column's TypeConverter, from a short invariant string:
'
'     ColumnName[;HeaderText[;Width]]
'
'   ColumnName  the DataSource member (column or property) shown, e.g. MedlemNummer
'   HeaderText  the header text; empty or left out: the ColumnName
'   Width       the width in pixels, an invariant integer; empty, left out or 0: fit the values
'
' Fields are separated by ";" and trimmed; a ";" cannot occur inside a field. Examples:
'     MedlemNummer;Nr.;60      MedlemNavn;Navn      KontoNummer;;50
' A resx entry:
'     <data name="mccbMedlem.Columns" type="Edneeis.Controls.MultiColumnComboBox+Column, MultiColumnComboBox">
'       <value>MedlemNummer;Nr.;60</value>
'     </data>
Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms

Namespace Edneeis.Controls

    Public Class MultiColumnComboBox
        Inherits ComboBox

        Private Const CellPadding As Integer = 4
        Private Const MaxFitWidth As Integer = 300

        Private ReadOnly _columns As New Collection(Of Column)
        Private _showColumnHeader As Boolean
        ' Column widths in pixels as last laid out (fitted ones measured when the list drops down).
        Private _widths As Integer() = New Integer() {}
        ' True while SelectedValue is being set (see AllowSelection).
        Private _settingValue As Boolean

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
        End Sub

        ''' <summary>One column of the drop-down list. See the file header for its string form.</summary>
        <Serializable, TypeConverter(GetType(ColumnConverter))>
        Public Class Column
            Public Sub New()
            End Sub

            Public Sub New(columnName As String, headerText As String, width As Integer)
                Me.ColumnName = columnName
                Me.HeaderText = headerText
                Me.Width = width
            End Sub

            ''' <summary>The DataSource member (column or property) whose values the column shows.</summary>
            Public Property ColumnName As String = ""
            ''' <summary>The header text; when empty the ColumnName is shown.</summary>
            Public Property HeaderText As String = ""
            ''' <summary>The width in pixels; 0 fits the column to its values.</summary>
            Public Property Width As Integer

            ''' <summary>Reads "ColumnName[;HeaderText[;Width]]".</summary>
            Public Shared Function Parse(text As String) As Column
                If text Is Nothing Then Throw New ArgumentNullException(NameOf(text))
                Dim parts = text.Split(";"c).Select(Function(p) p.Trim()).ToArray()
                If parts.Length > 3 OrElse parts(0).Length = 0 Then
                    Throw New FormatException("A MultiColumnComboBox column is written ""ColumnName[;HeaderText[;Width]]"", not """ & text & """.")
                End If
                Dim width = 0
                If parts.Length = 3 AndAlso parts(2).Length > 0 AndAlso
                   (Not Integer.TryParse(parts(2), NumberStyles.Integer, CultureInfo.InvariantCulture, width) OrElse width < 0) Then
                    Throw New FormatException("The width of the MultiColumnComboBox column """ & text & """ is not a whole number of pixels.")
                End If
                Return New Column(parts(0), If(parts.Length >= 2, parts(1), ""), width)
            End Function

            ''' <summary>Writes "ColumnName;HeaderText;Width".</summary>
            Public Overrides Function ToString() As String
                Return ColumnName & ";" & HeaderText & ";" & Width.ToString(CultureInfo.InvariantCulture)
            End Function

            Friend ReadOnly Property Header As String
                Get
                    Return If(String.IsNullOrEmpty(HeaderText), ColumnName, HeaderText)
                End Get
            End Property
        End Class

        ''' <summary>Converts a Column from and to its string form (see the file header).</summary>
        Public Class ColumnConverter
            Inherits TypeConverter

            Public Overrides Function CanConvertFrom(context As ITypeDescriptorContext, sourceType As Type) As Boolean
                Return sourceType Is GetType(String) OrElse MyBase.CanConvertFrom(context, sourceType)
            End Function

            Public Overrides Function ConvertFrom(context As ITypeDescriptorContext, culture As CultureInfo, value As Object) As Object
                If TypeOf value Is String Then Return Column.Parse(DirectCast(value, String))
                Return MyBase.ConvertFrom(context, culture, value)
            End Function

            Public Overrides Function ConvertTo(context As ITypeDescriptorContext, culture As CultureInfo, value As Object, destinationType As Type) As Object
                If destinationType Is GetType(String) AndAlso TypeOf value Is Column Then Return value.ToString()
                Return MyBase.ConvertTo(context, culture, value, destinationType)
            End Function
        End Class

        ' -------------------------------------------------------------------------------------------
        ' Properties

        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Columns As Collection(Of Column)
            Get
                Return _columns
            End Get
        End Property

        ''' <summary>Shows the values of the Columns in the drop-down list; False shows the
        ''' DisplayMember only, as a plain ComboBox.</summary>
        <DefaultValue(True)>
        Public Property ShowColumns As Boolean = True

        ''' <summary>Shows a header row (the columns' header texts) above the first item.</summary>
        <DefaultValue(False)>
        Public Property ShowColumnHeader As Boolean
            Get
                Return _showColumnHeader
            End Get
            Set(value As Boolean)
                _showColumnHeader = value
                ' The first item is made taller to hold the header, which needs variable heights.
                If value AndAlso DrawMode = DrawMode.OwnerDrawFixed Then DrawMode = DrawMode.OwnerDrawVariable
                Invalidate()
            End Set
        End Property

        ''' <summary>As ComboBox's. A value that no item holds (DBNull.Value, say) leaves nothing
        ''' selected, as the control does on .NET: Mono's ComboBox, told to select nothing, moves its
        ''' list's position to the first item, and that move selected the first item again.</summary>
        <Bindable(True), Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Shadows Property SelectedValue As Object
            Get
                Return MyBase.SelectedValue
            End Get
            Set(value As Object)
                _settingValue = True
                Try
                    MyBase.SelectedValue = value
                Finally
                    _settingValue = False
                End Try
            End Set
        End Property

        ''' <summary>The position change that setting SelectedValue makes selects nothing more.</summary>
        Protected Overrides ReadOnly Property AllowSelection As Boolean
            Get
                Return Not _settingValue AndAlso MyBase.AllowSelection
            End Get
        End Property

        ''' <summary>A pick with the keys (arrows, page keys, Home, End, a letter) is committed, as on .NET: Mono's
        ''' ComboBox raises SelectionChangeCommitted only for a pick with the mouse.</summary>
        Protected Overrides Function ProcessKeyEventArgs(ByRef m As Message) As Boolean
            Dim before = SelectedIndex
            Dim handled = MyBase.ProcessKeyEventArgs(m)
            If SelectedIndex <> before Then OnSelectionChangeCommitted(EventArgs.Empty)
            Return handled
        End Function

        <DefaultValue(GetType(Border3DStyle), "Flat")>
        Public Property ColumnHeaderBorderStyle As Border3DStyle = Border3DStyle.Flat

        Public Property ImageList As ImageList

        ''' <summary>The DataSource member that gives each item's image index in ImageList.</summary>
        <DefaultValue("")>
        Public Property ImageIndexMember As String = ""

        ''' <summary>Also draws the item's image in the edit part.</summary>
        <DefaultValue(False)>
        Public Property ShowImageInText As Boolean

        Public Property SelectionBackColor As Color = SystemColors.Highlight
        Public Property SelectionForeColor As Color = SystemColors.HighlightText

        ' -------------------------------------------------------------------------------------------
        ' Drawing

        Protected Overrides Sub OnDropDown(e As EventArgs)
            FitColumns()
            MyBase.OnDropDown(e)
        End Sub

        ''' <summary>Works out the column widths and widens the drop-down list to hold them.</summary>
        Private Sub FitColumns()
            If Not ShowColumns OrElse _columns.Count = 0 Then
                _widths = New Integer() {}
                Return
            End If
            Dim widths(_columns.Count - 1) As Integer
            For c = 0 To _columns.Count - 1
                Dim col = _columns(c)
                If col.Width > 0 Then
                    widths(c) = col.Width
                Else
                    Dim w = If(_showColumnHeader, TextRenderer.MeasureText(col.Header, Font).Width, 0)
                    For Each item In Items
                        w = Math.Max(w, TextRenderer.MeasureText(CellText(item, col), Font).Width)
                        If w >= MaxFitWidth Then Exit For
                    Next
                    widths(c) = Math.Min(MaxFitWidth, w) + 2 * CellPadding
                End If
            Next
            _widths = widths
            Dim total = widths.Sum() + ImageWidth() + SystemInformation.VerticalScrollBarWidth + 4
            DropDownWidth = Math.Max(Width, total)
            ' The header makes the first item twice as tall: make room for it.
            If _showColumnHeader Then DropDownHeight = (Math.Max(1, Math.Min(Items.Count, MaxDropDownItems)) + 1) * ItemHeight + 2
        End Sub

        Private Function ImageWidth() As Integer
            If ImageList Is Nothing OrElse String.IsNullOrEmpty(ImageIndexMember) Then Return 0
            Return ImageList.ImageSize.Width + 2
        End Function

        Private Function CellText(item As Object, col As Column) As String
            Dim value As Object
            Try
                value = FilterItemOnProperty(item, col.ColumnName)
            Catch ex As ArgumentException
                value = Nothing
            End Try
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            If TypeOf value Is DateTime AndAlso DirectCast(value, DateTime).TimeOfDay = TimeSpan.Zero Then
                Return DirectCast(value, DateTime).ToString("d", CultureInfo.CurrentCulture)
            End If
            Return Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Protected Overrides Sub OnMeasureItem(e As MeasureItemEventArgs)
            MyBase.OnMeasureItem(e)
            e.ItemHeight = ItemHeight
            If _showColumnHeader AndAlso e.Index = 0 Then e.ItemHeight = 2 * ItemHeight
        End Sub

        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            Dim isEdit = (e.State And DrawItemState.ComboBoxEdit) = DrawItemState.ComboBoxEdit
            Dim bounds = e.Bounds
            If e.Index < 0 OrElse e.Index >= Items.Count Then
                e.DrawBackground()
                MyBase.OnDrawItem(e)
                Return
            End If
            Dim item = Items(e.Index)
            If ShowColumns AndAlso _columns.Count > 0 AndAlso _widths.Length <> _columns.Count Then FitColumns()

            If Not isEdit AndAlso _showColumnHeader AndAlso e.Index = 0 AndAlso ShowColumns AndAlso _columns.Count > 0 Then
                Dim headerBounds = New Rectangle(bounds.X, bounds.Y, bounds.Width, bounds.Height \ 2)
                DrawHeader(e.Graphics, headerBounds)
                bounds = New Rectangle(bounds.X, headerBounds.Bottom, bounds.Width, bounds.Height - headerBounds.Height)
            End If

            Dim selected = (e.State And DrawItemState.Selected) = DrawItemState.Selected
            Dim back = If(selected, SelectionBackColor, BackColor)
            Dim fore = If(selected, SelectionForeColor, ForeColor)
            If Not Enabled Then fore = SystemColors.GrayText
            Using b As New SolidBrush(back)
                e.Graphics.FillRectangle(b, bounds)
            End Using

            Dim x = bounds.X
            If (Not isEdit OrElse ShowImageInText) AndAlso ImageWidth() > 0 Then
                Dim index = -1
                Try
                    Dim value = FilterItemOnProperty(item, ImageIndexMember)
                    If value IsNot Nothing AndAlso Not TypeOf value Is DBNull Then index = Convert.ToInt32(value, CultureInfo.InvariantCulture)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentException
                End Try
                If index >= 0 AndAlso index < ImageList.Images.Count Then
                    ImageList.Draw(e.Graphics, x + 1, bounds.Y + Math.Max(0, (bounds.Height - ImageList.ImageSize.Height) \ 2), index)
                End If
                x += ImageWidth()
            End If

            Const flags = TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
            If isEdit OrElse Not ShowColumns OrElse _columns.Count = 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(item), Font, New Rectangle(x + 1, bounds.Y, bounds.Right - x - 1, bounds.Height), fore, flags)
            Else
                For c = 0 To _columns.Count - 1
                    Dim cell = New Rectangle(x, bounds.Y, _widths(c), bounds.Height)
                    TextRenderer.DrawText(e.Graphics, CellText(item, _columns(c)), Font,
                                          New Rectangle(cell.X + CellPadding, cell.Y, Math.Max(0, cell.Width - 2 * CellPadding), cell.Height), fore, flags)
                    x = cell.Right
                    If c < _columns.Count - 1 Then
                        Using p As New Pen(If(selected, fore, SystemColors.ControlLight))
                            e.Graphics.DrawLine(p, x - 1, bounds.Y, x - 1, bounds.Bottom - 1)
                        End Using
                    End If
                Next
            End If
            If (e.State And DrawItemState.Focus) = DrawItemState.Focus AndAlso Not isEdit Then
                ControlPaint.DrawFocusRectangle(e.Graphics, bounds, fore, back)
            End If
            MyBase.OnDrawItem(e)
        End Sub

        Private Sub DrawHeader(g As Graphics, bounds As Rectangle)
            g.FillRectangle(SystemBrushes.Control, bounds)
            Dim x = bounds.X + ImageWidth()
            For c = 0 To _columns.Count - 1
                Dim cell = New Rectangle(x, bounds.Y, _widths(c), bounds.Height)
                ControlPaint.DrawBorder3D(g, cell, ColumnHeaderBorderStyle)
                TextRenderer.DrawText(g, _columns(c).Header, Font, New Rectangle(cell.X + CellPadding, cell.Y, Math.Max(0, cell.Width - 2 * CellPadding), cell.Height),
                                      SystemColors.ControlText, TextFormatFlags.VerticalCenter Or TextFormatFlags.SingleLine Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix)
                x = cell.Right
            Next
        End Sub

    End Class

End Namespace
