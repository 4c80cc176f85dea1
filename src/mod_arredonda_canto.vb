Imports System.Drawing.Drawing2D

Module mod_arredonda_canto
    Public Sub DefinirCantosArredondados(panel As Panel, cornerRadius As Integer)
        ' Criação do GraphicsPath com cantos arredondados
        Dim graphicsPath As New GraphicsPath()

        ' Define os cantos arredondados para o Panel
        Dim rectTopLeft As New Rectangle(0, 0, cornerRadius * 2, cornerRadius * 2)
        ' Each corner box is twice the radius. For example, a 200x100 panel with radius 10 gets
        ' 20x20 boxes at (0,0), (180,0), (0,80) and (180,80).
        Dim rectTopRight As New Rectangle(panel.Width - cornerRadius * 2, 0, cornerRadius * 2, cornerRadius * 2)
        Dim rectBottomLeft As New Rectangle(0, panel.Height - cornerRadius * 2, cornerRadius * 2, cornerRadius * 2)
        Dim rectBottomRight As New Rectangle(panel.Width - cornerRadius * 2, panel.Height - cornerRadius * 2, cornerRadius * 2, cornerRadius * 2)

        ' Adiciona as bordas arredondadas ao GraphicsPath
        graphicsPath.AddArc(rectTopLeft, 180, 90)
        ' The arcs go clockwise from the top left, and AddArc joins them with straight edges.
        graphicsPath.AddArc(rectTopRight, 270, 90)
        graphicsPath.AddArc(rectBottomRight, 0, 90)
        graphicsPath.AddArc(rectBottomLeft, 90, 90)
        ' The region uses the current size, so call this again after the panel is resized.
        graphicsPath.CloseFigure()

        Dim backgroundColor As New SolidBrush(Color.LightGray)

        ' Define a região do Panel como o caminho arredondado
        panel.Region = New Region(graphicsPath)
        ' The Region keeps its own copy of the path, so neither is needed after this.
        graphicsPath.Dispose()
        backgroundColor.Dispose()
    End Sub

End Module
