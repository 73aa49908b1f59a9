' Shows a read-only panel of key/value pairs beside a window. Open stores the window and calls
' Init, which builds a one-column grid inside a scroll viewer and border coloured from the
' window's brushes. Init then opens a Popup to the window's left and subscribes to LocationChanged
' so the popup follows the window. Close hides the popup and unsubscribes, using the window stored
' by Open. A pair whose value is Nothing becomes a bordered header row; any other pair becomes a
' label row followed by a read-only text box row.
Imports ContamBase.nsViewModel
Imports ContamBase.nsView
Imports System.Windows.Controls
Imports System.Windows

Public Class DataPopup
    Implements IPopupView

    ''' <summary>
    ''' One Popup per instance; each Init replaces its Child with a newly built tree.
    ''' </summary>
    Private itemPopup As New Primitives.Popup
    Private AssociatedWindow As Window

    Public Sub Open(AssociatedWindow As Object, ItemList As System.Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String))) Implements IPopupView.Open
        ' The argument must be a Window, since it is converted to the Window-typed field here.
        Me.AssociatedWindow = AssociatedWindow
        Init(ItemList)
    End Sub

    Private Sub Init(ItemList As System.Collections.ObjectModel.ObservableCollection(Of KeyValuePair(Of String, String)))
        Dim outterBorder As New Border()
        Dim scrollView As New ScrollViewer()
        outterBorder.Child = scrollView
        outterBorder.BorderThickness = New Thickness(2)
        outterBorder.BorderBrush = AssociatedWindow.Foreground
        outterBorder.Background = AssociatedWindow.Background
        Dim itemGrid As New Grid
        scrollView.Content = itemGrid
        scrollView.VerticalScrollBarVisibility = ScrollBarVisibility.Auto
        scrollView.HorizontalScrollBarVisibility = ScrollBarVisibility.Auto
        Dim column As New ColumnDefinition()
        column.Width = GridLength.Auto
        ' The column sizes to its content but stays between 150 and 235, inside the popup's fixed
        ' width of 250.
        column.MaxWidth = 235
        column.MinWidth = 150
        itemGrid.ColumnDefinitions.Add(column)
        ' count is the next free grid row. A header uses one row and a valued pair uses two, so
        ' one header plus two pairs fill rows 0 to 4.
        Dim count As Integer = 0
        For Each i As KeyValuePair(Of String, String) In ItemList
            ' Only Nothing marks a header; an empty string value still gets a label and an empty
            ' text box.
            If i.Value Is Nothing Then 'This block puts the label in a border
                Dim row As New RowDefinition
                row.Height = GridLength.Auto
                itemGrid.RowDefinitions.Add(row)
                'Label
                Dim labelBorder As New Border
                Dim labelText As New TextBlock()
                labelBorder.Child = labelText
                labelBorder.BorderThickness = New Thickness(2)
                labelBorder.BorderBrush = AssociatedWindow.Foreground
                labelBorder.Background = AssociatedWindow.Background
                labelBorder.CornerRadius = New CornerRadius(3)

                labelBorder.Margin = New Thickness(2)
                labelText.Text = i.Key
                labelText.Margin = New Thickness(2)
                Grid.SetRow(labelBorder, count)
                itemGrid.Children.Add(labelBorder)
                count += 1
            Else
                Dim row As New RowDefinition
                row.Height = GridLength.Auto
                itemGrid.RowDefinitions.Add(row)
                'Label
                Dim labelText As New TextBlock()
                labelText.Text = i.Key
                labelText.Margin = New Thickness(5, 5, 5, 0)
                Grid.SetRow(labelText, count)
                itemGrid.Children.Add(labelText)
                count += 1
                'Textbox
                row = New RowDefinition
                row.Height = GridLength.Auto
                itemGrid.RowDefinitions.Add(row)
                Dim valueBox As New TextBox()
                valueBox.Text = i.Value
                valueBox.Margin = New Thickness(5, 2, 5, 5)
                valueBox.TextWrapping = TextWrapping.Wrap
                valueBox.IsReadOnly = True
                ' Keeps the caret visible so text can be selected and copied even though editing
                ' is blocked.
                valueBox.IsReadOnlyCaretVisible = True
                ' Limits the box to the column width so long values wrap instead of widening the
                ' grid.
                valueBox.MaxWidth = 230
                Grid.SetRow(valueBox, count)
                itemGrid.Children.Add(valueBox)
                count += 1
            End If
        Next
        itemPopup.Child = outterBorder
        ' With StaysOpen True, clicking elsewhere does not dismiss the popup; only Close hides it.
        itemPopup.StaysOpen = True
        Dim win As Window = AssociatedWindow
        AddHandler win.LocationChanged, AddressOf Window_LocationChanged
        itemPopup.Width = 250
        itemPopup.Height = 400
        itemPopup.PlacementTarget = AssociatedWindow
        ' Left places the popup so its right edge meets the window's left edge.
        itemPopup.Placement = Primitives.PlacementMode.Left
        itemPopup.IsOpen = True
    End Sub

    Public Sub Close() Implements IPopupView.Close
        itemPopup.IsOpen = False
        Dim win As Window = AssociatedWindow
        ' Removing the same handler stops later window moves from repositioning the closed popup.
        RemoveHandler win.LocationChanged, AddressOf Window_LocationChanged
    End Sub

    Private Sub Window_LocationChanged(sender As Object, e As EventArgs)
        ' A popup does not move by itself when its target window moves. Switching Placement away
        ' and back makes WPF compute the position again.
        itemPopup.Placement = Primitives.PlacementMode.Custom
        itemPopup.Placement = Primitives.PlacementMode.Left
    End Sub

End Class
