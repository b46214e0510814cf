' Paints the splitter panel with a vertical gradient and owner-draws each rule in List_Regex as
' columns lined up under the words of List_header. GetList holds one rule: the view string the
' ListBox shows, the settings that are hidden, and an image. Clicking the splitter switches
' Panel_List between 280 and 130 pixels and shows Panel_Edit only at 130. The splitter arrow comes
' from four Res keys chosen by that height and by whether the mouse is over it. Click, MouseHover
' and MouseLeave all read the open or closed state from the exact value 280.
Option Strict Off
Option Explicit On 
Imports System.Drawing.Drawing2D
Imports System.Resources

Partial Public Class FrmRegex
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field is set only in the constructor and read back through functions, not properties.
    ''' After an item is built it cannot be changed; editing a rule means putting a new GetList in
    ''' its place.
    ''' </summary>
    Private Structure GetList   ' Estrutura que guarda informações de cada item da ListBox...
        Private View, _Color, _Type, _Content, _Ext, _GExt As String
        Private _GAll, _Block As String
        Private _Image As Image

        Public Overrides Function ToString() As String  ' Substituo o método ToString para mostrar
            ToString = View                             ' o conteúdo da view nos itens da ListBox...
        End Function

        Public Sub New(ByVal sView As String, ByVal sColor As String, ByVal sType As String, _
             ByVal sContent As String, ByVal sExt As String, ByVal sGExt As String, _
             ByVal sGAll As String, ByVal sBlock As String, ByVal Image As Image)
            View = sView    ' Primeira String eu mostro na ListBox... As demais são de
            _Color = sColor     ' configuração, não são mostradas mas podem ser editadas nos
            _Type = sType       ' Controles...
            _Content = sContent : _Ext = sExt
            _GExt = sGExt : _GAll = sGAll : _Block = sBlock
            _Image = Image
        End Sub

        Public Function Color() As String
            Color = _Color
        End Function

        Public Function [Type]() As String
            [Type] = _Type
        End Function

        Public Function Content() As String
            Content = _Content
        End Function

        Public Function Ext() As String
            Ext = _Ext
        End Function

        Public Function GExt() As String
            GExt = _GExt
        End Function

        Public Function GAll() As String
            GAll = _GAll
        End Function

        Public Function Block() As String
            Block = _Block
        End Function

        Public Function Pic() As Image
            Pic = _Image
        End Function

    End Structure

    ''' <summary>
    ''' The gradient runs from y=0 to C.Height+Plus, but only C.Height is filled. With a height of
    ''' 10 and Plus of 20, the fill stops one third of the way along, so ColorBottom is never
    ''' reached. G must be in C's own coordinates because the fill starts at 0,0.
    ''' </summary>
    Public Sub BColor(ByVal G As Graphics, ByVal C As Control, ByVal ColorTop As Color, _
                      ByVal ColorBottom As Color, ByVal Plus As Integer)
        Dim B As LinearGradientBrush

        B = New LinearGradientBrush(New Point(0, 0), New Point(0, C.Height + Plus), _
                                    ColorTop, ColorBottom)
        G.FillRectangle(B, 0, 0, C.Width, C.Height)
        B.Dispose()
    End Sub

    Private Sub Panel_Splitter_Paint(ByVal sender As Object, ByVal e As _
    System.Windows.Forms.PaintEventArgs) Handles Panel_Splitter.Paint

        ' Plus of 20 keeps the bottom edge lighter than the full ControlDark.
        BColor(e.Graphics, Panel_Splitter, Color.FromKnownColor(KnownColor.Control), _
                     Color.FromKnownColor(KnownColor.ControlDark), 20)

    End Sub

    ''' <summary>
    ''' Draws each rule in the columns that List_header names: its allow or blocked image, a swatch
    ''' of its colour with the hex text, then Ext, Group, Type and Content.
    ''' </summary>
    Private Sub List_Regex_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles List_Regex.DrawItem
        If e.Index < 0 Then Exit Sub
        Dim Rule As GetList = CType(List_Regex.Items(e.Index), GetList)
        Dim Spaces As New StringFormat(StringFormatFlags.MeasureTrailingSpaces)
        ' Column gives the pixel width of the header text before the first match of Name, in the
        ' header font. MeasureTrailingSpaces counts the padding spaces, so the spacing in the
        ' header decides each column's x. Every name passed in must appear in List_header.Text.
        Dim Column = Function(Name As String) e.Graphics.MeasureString(List_header.Text.Substring(0, List_header.Text.IndexOf(Name)), List_header.Font, New PointF(0, 0), Spaces).Width
        Dim Brush As New SolidBrush(e.ForeColor)
        e.DrawBackground()
        ' The image is drawn as a square whose side is the row height.
        If Rule.Pic IsNot Nothing Then e.Graphics.DrawImage(Rule.Pic, Column("B"), e.Bounds.Top, e.Bounds.Height, e.Bounds.Height)
        Try
            ' If Color is not valid hex, FromHtml throws and the empty Catch skips only the
            ' swatch. The swatch is 8 px wide with 2 px inset top and bottom.
            e.Graphics.FillRectangle(New SolidBrush(ColorTranslator.FromHtml("#" & Rule.Color)), Column("Color"), e.Bounds.Top + 2, 8, e.Bounds.Height - 4)
        Catch : End Try
        ' The text starts 9 px right, just past the swatch. Appending "" turns Nothing into an
        ' empty string.
        e.Graphics.DrawString(Rule.Color & "", e.Font, Brush, Column("Color") + 9, e.Bounds.Top)
        e.Graphics.DrawString(Rule.Ext & "", e.Font, Brush, Column("Ext"), e.Bounds.Top)
        e.Graphics.DrawString(Rule.GExt & "", e.Font, Brush, Column("Group"), e.Bounds.Top)
        e.Graphics.DrawString(Rule.Type & "", e.Font, Brush, Column("Type"), e.Bounds.Top)
        e.Graphics.DrawString(Rule.Content & "", e.Font, Brush, Column("Content"), e.Bounds.Top)
        ' The focus rectangle is drawn last so it sits on top of the row.
        e.DrawFocusRectangle()
    End Sub

    Private Sub Splitter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter.Click
        ' Any height other than exactly 280 counts as the editor being open, so this branch closes
        ' it.
        If Panel_List.Height = 280 Then
            Panel_List.Height = 130  ' Sobe ou Desce o Painel de Edição dos dados adicionais
            Panel_Edit.Visible = True
            Splitter.Image = Res.GetObject("Spl_Down_N.Image")

            ' Clearing the selection and then setting it back forces SelectedIndexChanged, so the
            ' edit controls reload.
            If Not List_Regex.SelectedIndex = -1 Then   ' Atualiza os dados da Edição...
                I = List_Regex.SelectedIndex
                List_Regex.SelectedIndex = -1
                List_Regex.SelectedIndex = I
            End If
        Else
            Panel_List.Height = 280
            Panel_Edit.Visible = False
            Splitter.Image = Res.GetObject("Spl_Up_N.Image")
        End If
    End Sub

    ''' <summary>
    ''' Shows the hover (_H) arrow that matches the current height.
    ''' </summary>
    Private Sub Splitter_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter.MouseHover
        If Panel_List.Height = 280 Then
            Splitter.Image = Res.GetObject("Spl_Up_H.Image")
        Else
            Splitter.Image = Res.GetObject("Spl_Down_H.Image")
        End If
    End Sub

    ''' <summary>
    ''' Puts back the normal (_N) arrow that Click would have set for this height.
    ''' </summary>
    Private Sub Splitter_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Splitter.MouseLeave
        If Panel_List.Height = 280 Then
            Splitter.Image = Res.GetObject("Spl_Up_N.Image")
        Else
            Splitter.Image = Res.GetObject("Spl_Down_N.Image")
        End If
    End Sub

    Private Sub Menu_Help_Regular_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Menu_Help_Regular.Click
        FRegular.ShowDialog()   ' Mostra Formulário Regular Expression
    End Sub

End Class
