''' <summary>
''' Compares two ListView items by the text of one column and reverses the result for descending
''' order. Each comparison also puts a sort icon on that column's header through Win32 header
''' messages. The constructor fixes the list view, image list, column, order and icon side. Compare
''' then attaches the image list to the header, rewrites every column header's format, and returns
''' the string comparison.
''' </summary>
Public Class clsSorter
    Implements System.Collections.IComparer
    Public ColumnsImageList As ImageList
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    ''' <summary>
    ''' Passes HDITEM by reference, so the header control receives a pointer to the structure.
    ''' </summary>
    Private Declare Function SendMessageSETHD Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As HDITEM) As Integer
    Private Const LVM_FIRST = &H1000
    Private Const LVM_GETHEADER = LVM_FIRST + 31

    Private Const HDM_FIRST = &H1200
    Private Const HDM_SETITEM = HDM_FIRST + 4
    Private Const HDM_SETIMAGELIST = HDM_FIRST + 8

    Private Const HDI_FORMAT = &H4
    Private Const HDI_IMAGE = &H20
    Private Const HDF_IMAGE = &H800
    Private Const HDF_STRING = &H4000
    Private Const HDF_BITMAP_ON_RIGHT = &H1000

    ''' <summary>
    ''' The mask in Compare names only fmt and iImage, so the header reads just those fields.
    ''' </summary>
    Private Structure HDITEM
        Public mask As Integer
        Public cxy As Integer
        Public pszText As String
        Public hbm As Integer
        Public cchTextMax As Integer
        Public fmt As Integer
        Public lParam As Integer
        Public iImage As Integer
        Public iOrder As Integer
    End Structure

    Private m_LV As ListView
    Private m_IMG As ImageList
    Private iCol As Short
    Private sOrder As SortOrder
    Private bRight As Boolean
    Private Function ListView_GetHeader(ByVal hwnd As Integer) As Integer
        ListView_GetHeader = SendMessage(hwnd, LVM_GETHEADER, 0, 0)
    End Function

    Private Function Header_SetImageList(ByVal hwnd As Integer, ByVal himl As Integer) As Integer
        Header_SetImageList = SendMessage(hwnd, HDM_SETIMAGELIST, 0, himl)
    End Function

    ''' <summary>
    ''' phdi arrives by value, so the address of this local copy is what gets sent.
    ''' </summary>
    Private Function Header_SetItem(ByVal hwndHD As Integer, ByVal iCol As Integer, ByVal phdi As HDITEM) As Boolean
        Header_SetItem = (SendMessageSETHD(hwndHD, HDM_SETITEM, iCol, phdi) <> 0)
    End Function

    Sub New(ByRef ListView As ListView, ByVal Column As Short, ByVal Order As SortOrder, ByRef ImageList As ImageList, ByVal OnRight As Boolean)
        m_LV = ListView
        m_IMG = ImageList
        iCol = Column : sOrder = Order : bRight = OnRight
    End Sub

    Public Overridable Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
        'Set the image for our column header
        Dim hWndHeader As Integer
        hWndHeader = Me.ListView_GetHeader(m_LV.Handle.ToInt32)
        Header_SetImageList(hWndHeader, m_IMG.Handle.ToInt32)

        Dim hdItem As HDITEM
        Dim i As Short
        ' Every column is rewritten, so an icon left on an earlier sort column is cleared because
        ' its format drops HDF_IMAGE.
        For i = 0 To CShort(m_LV.Columns.Count - 1)
            hdItem.mask = HDI_FORMAT Or HDI_IMAGE
            hdItem.fmt = HDF_STRING
            If i = iCol Then
                hdItem.fmt = hdItem.fmt Or HDF_IMAGE
                If bRight Then hdItem.fmt = hdItem.fmt Or HDF_BITMAP_ON_RIGHT
            End If
            ' SortOrder Ascending is 1 and Descending is 2, so the icon is image 0 or image 1 of
            ' the list.
            hdItem.iImage = sOrder - 1
            Call Header_SetItem(hWndHeader, i, hdItem)
        Next i

        'Sort check
        Compare = String.Compare(DirectCast(x, ListViewItem).SubItems(iCol).Text, _
        DirectCast(y, ListViewItem).SubItems(iCol).Text)
        ' For texts "a" and "b", String.Compare gives a negative value; negating it puts "b" first
        ' when descending.
        If sOrder = SortOrder.Descending Then Compare *= -1
    End Function
End Class
