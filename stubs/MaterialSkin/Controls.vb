' A stand-in for the MaterialSkin package, which no registry here serves: only the controls that
' Form4 uses, as plain Windows Forms controls, and a tab selector that does a selector's work.
Namespace Controls

    Public Class MaterialTabControl
        Inherits TabControl
    End Class

    Public Class MaterialCheckBox
        Inherits CheckBox

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    Public Class MaterialRadioButton
        Inherits RadioButton

        Public Sub New()
            AutoSize = True
        End Sub
    End Class

    ''' <summary>
    ''' Draws the captions of its BaseTabControl's pages side by side, marks the selected one and
    ''' selects the page whose caption is clicked.
    ''' </summary>
    Public Class MaterialTabSelector
        Inherits Control

        Private _baseTabControl As MaterialTabControl

        Public Sub New()
            ResizeRedraw = True
        End Sub

        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(400, 32)
            End Get
        End Property

        Public Property BaseTabControl As MaterialTabControl
            Get
                Return _baseTabControl
            End Get
            Set(value As MaterialTabControl)
                If _baseTabControl IsNot Nothing Then RemoveHandler _baseTabControl.SelectedIndexChanged, AddressOf BaseTabChanged
                _baseTabControl = value
                If value IsNot Nothing Then AddHandler value.SelectedIndexChanged, AddressOf BaseTabChanged
                Invalidate()
            End Set
        End Property

        Private Sub BaseTabChanged(sender As Object, e As EventArgs)
            Invalidate()
        End Sub

        Private Function TabWidth() As Integer
            Return Width \ Math.Max(1, _baseTabControl.TabCount)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _baseTabControl Is Nothing Then Return
            For i = 0 To _baseTabControl.TabCount - 1
                Dim bounds As New Rectangle(i * TabWidth(), 0, TabWidth(), Height)
                Dim selected = i = _baseTabControl.SelectedIndex
                If selected Then e.Graphics.FillRectangle(SystemBrushes.Highlight, bounds)
                TextRenderer.DrawText(e.Graphics, _baseTabControl.TabPages(i).Text, Font, bounds,
                                      If(selected, SystemColors.HighlightText, ForeColor))
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If _baseTabControl Is Nothing Then Return
            Dim index = e.X \ TabWidth()
            If index < _baseTabControl.TabCount Then _baseTabControl.SelectedIndex = index
        End Sub
    End Class

End Namespace
