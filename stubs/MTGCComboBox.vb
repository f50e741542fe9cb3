' Stand-in for the MTGCComboBox multi-column combo box (outside code that can't be had here):
' an editable ComboBox whose items carry one text per column, drawn side by side.
Namespace CalvaZa

    Public Class MTGCComboBox
        Inherits ComboBox

        Public Enum TipiBordi
            None
            B3D
        End Enum

        Public Enum CustomDropDownStyle
            CDSDefault
            SimpleDropDownList
        End Enum

        Public Enum CaricamentoCombo
            Manuale
            ComboArrayList
            DataTable
            UseSourceData
        End Enum

        ''' <summary>One row of the list: col1 is the first column (the code), col2 the second.</summary>
        Public Class MTGCComboBoxItem
            Public col1 As String
            Public col2 As String

            Public ReadOnly Property Text() As String
                Get
                    Return col1
                End Get
            End Property

            Public Overrides Function ToString() As String
                Return col1
            End Function
        End Class

        Private m_SourceDataTable As DataTable

        Public Shadows BorderStyle As TipiBordi
        Public Shadows DropDownStyle As CustomDropDownStyle
        Public CharacterCasing As CharacterCasing
        Public ColumnNum As Integer
        Public ColumnWidth As String = ""
        Public DropDownArrowBackColor, DropDownBackColor, DropDownForeColor, GridLineColor As Color
        Public HighlightBorderColor, NormalBorderColor As Color
        Public GridLineHorizontal, GridLineVertical, HighlightBorderOnMouseEvents, ManagingFastMouseMoving As Boolean
        Public ManagingFastMouseMovingInterval As Integer
        Public LoadingType As CaricamentoCombo
        Public SourceDataString As String()

        ''' <summary>Fills the list with one item per row, from the columns named in SourceDataString.</summary>
        Public Property SourceDataTable() As DataTable
            Get
                Return m_SourceDataTable
            End Get
            Set(ByVal value As DataTable)
                m_SourceDataTable = value
                Items.Clear()
                For Each row As DataRow In value.Rows
                    Dim item As New MTGCComboBoxItem
                    item.col1 = row(SourceDataString(0)).ToString()
                    item.col2 = row(SourceDataString(1)).ToString()
                    Items.Add(item)
                Next
            End Set
        End Property

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index < 0 Then Exit Sub
            Dim item As MTGCComboBoxItem = Items(e.Index)
            Dim widths() As String = ColumnWidth.Split(";"c)
            Dim x As Integer = e.Bounds.X
            Dim texts() As String = {item.col1, item.col2}
            Using brush As New SolidBrush(e.ForeColor)
                For i As Integer = 0 To texts.Length - 1
                    e.Graphics.DrawString(texts(i), e.Font, brush, x, e.Bounds.Y)
                    If i < widths.Length Then x += Val(widths(i))
                Next
            End Using
        End Sub

    End Class

End Namespace
