' Stand-in for the maker's NORVORA library: a panel of option buttons of which one is selected.
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized

Public Class myOptionGroup
    Inherits FlowLayoutPanel

    Public Enum enuOptionGroupBorderStyle
        None
        RectangleBorder
    End Enum

    ''' <summary>
    ''' Raised when the selection changes on a form that is showing.
    ''' </summary>
    Public Event SelectedButtonChanged(sender As Object, e As myEventArguments.ValueChangedEventArgs)

    Public Property BorderBoxText As String
    Public Shadows Property BorderStyle As enuOptionGroupBorderStyle

    Private WithEvents _OptionButtons As New ObservableCollection(Of myOptionButton)
    Public ReadOnly Property OptionButtons As ObservableCollection(Of myOptionButton)
        Get
            Return _OptionButtons
        End Get
    End Property

    Private _SelectedButton As myOptionButton
    ''' <summary>
    ''' The checked button; until one is checked, the one whose OptionValue Text names.
    ''' </summary>
    Public Property SelectedButton As myOptionButton
        Get
            If _SelectedButton Is Nothing Then SelectByText()
            Return _SelectedButton
        End Get
        Set(value As myOptionButton)
            If value Is _SelectedButton Then Return
            _SelectedButton = value
            If value Is Nothing Then Return
            MyBase.Text = value.OptionValue.ToString
            value.Checked = True
            If Created Then RaiseEvent SelectedButtonChanged(Me, New myEventArguments.ValueChangedEventArgs)
        End Set
    End Property

    ''' <summary>
    ''' The OptionValue of the selected button. Setting it selects that button; while no button
    ''' has that value yet, SelectedButton looks for it again when it is read.
    ''' </summary>
    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            MyBase.Text = value
            SelectByText()
        End Set
    End Property

    Private Sub SelectByText()
        SelectedButton = OptionButtons.FirstOrDefault(Function(b) b.OptionValue.ToString = Text)
    End Sub

    Private Sub OptionButtons_CollectionChanged(sender As Object, e As NotifyCollectionChangedEventArgs) Handles _OptionButtons.CollectionChanged
        For Each Button As myOptionButton In e.NewItems
            AddHandler Button.CheckedChanged, AddressOf OptionButton_CheckedChanged
        Next
    End Sub

    Private Sub OptionButton_CheckedChanged(sender As Object, e As EventArgs)
        Dim Button As myOptionButton = CType(sender, myOptionButton)
        If Button.Checked Then SelectedButton = Button
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        If BorderStyle = enuOptionGroupBorderStyle.RectangleBorder Then
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            TextRenderer.DrawText(e.Graphics, BorderBoxText, Font, New Point(3, 1), ForeColor)
        End If
    End Sub
End Class
