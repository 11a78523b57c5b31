' Editing the collection from the main window: seasons and chapters, synopsis, removing shows and
' reloading the list.
<Collection("Programa")>
Public Class Edicion
    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so these three calls run before every test in
    ''' this class, in this order.
    ''' </summary>
    Public Sub New()
        IniciarServidor()
        VaciarPrograma()
        SinDialogosDeInicio()
    End Sub

    ''' <summary>The text dialog answered with the given text and Accept.</summary>
    Private Shared Function Escribir(ByVal texto As String) As Func(Of Form, Boolean)
        ' The handler acts only on a textinput form. For any other form it returns False and
        ' leaves the form alone; for a textinput it fills valor, presses btnOk and reports True.
        Return Function(f)
                   If Not TypeOf f Is textinput Then Return False
                   CType(f, textinput).valor.Text = texto
                   Pulsar(CType(f, textinput).btnOk)
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' Reads one column from every row in grid order, passing each cell through CStr. Callers that
    ''' must not depend on the grid's order sort the result first.
    ''' </summary>
    Private Shared Function Columna(ByVal lista As DataGridView, ByVal indice As Integer) As String()
        Return lista.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(indice).Value)).ToArray()
    End Function

    <Fact>
    Public Sub TemporadasYCapitulosDesdeEditarContenido()
        Dim d As String = CrearSerie("123", "Zeta Show")
        ' Both chapter files are empty because only their paths and whether they exist are
        ' checked. The second one is deleted later to show a missing chapter.
        Dim ficheros As String() = {Path.Combine(Path.GetTempPath(), "zeta-1.avi"), Path.Combine(Path.GetTempPath(), "zeta-2.avi")}
        For Each c As String In ficheros
            File.WriteAllText(c, "")
        Next
        ' The window's steps run after the tick that found it, so the dialogs they open are answered too.
        Dim editar As Func(Of Form, Boolean) =
            Function(f)
                ' The steps press Add season twice, which answers "1-3" and then "2". They select
                ' the second season, add two files to it, press Add season a third time for "Part
                ' 1/2", and then accept.
                If Not TypeOf f Is capitulos Then Return False
                Dim c As capitulos = CType(f, capitulos)
                c.BeginInvoke(New Action(Sub()
                                             Pulsar(c.btnAdd1)
                                             Pulsar(c.btnAdd1)
                                             ' Index 1 is SEASON 2, as the assertion on SEASON
                                             ' 2.season shows, so both chapter files go to that
                                             ' season.
                                             c.TEMPORADAS_v.SelectedIndex = 1
                                             Pulsar(c.btnAdd2)
                                             Pulsar(c.btnAdd2)
                                             Pulsar(c.btnAdd1)
                                             Pulsar(c.btnOk)
                                         End Sub))
                Return True
            End Function
        ' A season whose name cannot be a file name is not saved, and the user is told.
        Using g As New Guion(editar, Escribir("1-3"), Escribir("2"), ElegirArchivo(ficheros(0)), ElegirArchivo(ficheros(1)), Escribir("Part 1/2"))
            Dim m As main = AbrirPrograma(g)
            Pulsar(m.btnChapters)
            ' "1-3" makes SEASON 1 to SEASON 3, so "2" repeats SEASON 2 and gives the first
            ' message. "Part 1/2" has a slash and gives the second message.
            Assert.Equal({"Already exists a SEASON with that name.", "There was an error while performing the operation."}, g.Mensajes.ToArray())
            Assert.Equal({"SEASON 1.season", "SEASON 2.season", "SEASON 3.season"}, Directory.GetFiles(Path.Combine(d, "chapters")).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f).ToArray())
            ' The season file lists the chosen chapter paths one per line, in the order they were
            ' added.
            Assert.Equal(ficheros, File.ReadAllLines(Path.Combine(d, "chapters", "SEASON 2.season")))
            Assert.Equal({"SEASON 1", "SEASON 2", "SEASON 3"}, Columna(m.lista_temporadas, 0).OrderBy(Function(s) s).ToArray())
            ' A chapter file gone is listed as missing when its season is shown.
            File.Delete(ficheros(1))
            ' The row is looked up by name because the grid order is not fixed. The row must be
            ' set before seleccionar_temporada is called.
            m.ROWTEMPORADA = Array.IndexOf(Columna(m.lista_temporadas, 0), "SEASON 2")
            m.seleccionar_temporada()
            ' Chapters are listed by file name without folder or extension. The existence column
            ' compares as "True" and "False" because Columna reads cells through CStr.
            Assert.Equal({"zeta-1", "zeta-2"}, Columna(m.lista_capitulos, m.cchapter.Index))
            Assert.Equal({"True", "False"}, Columna(m.lista_capitulos, m.cchapterexists.Index))
            CerrarPrograma(m)
        End Using
        ' Two seasons whose names differ only in case each keep their own chapters.
        Dim c2 As New capitulos(Path.Combine(d, "chapters") & "\")
        c2.addLinkToSeason("Season 1", ficheros(0))
        c2.addLinkToSeason("Season 1", ficheros(1))
        ' The IndexOf lookups tell "SEASON 1" and "Season 1" apart, so the new season's links do
        ' not land in the existing SEASON 1.
        Assert.Empty(CType(c2.CAPITULOS(c2.TEMPORADAS.IndexOf("SEASON 1")), ArrayList))
        Assert.Equal(ficheros, CType(c2.CAPITULOS(c2.TEMPORADAS.IndexOf("Season 1")), ArrayList).Cast(Of String).ToArray())
        c2.Dispose()
    End Sub

    <Fact>
    Public Sub EditarSinopsisGuardaAlAceptarYNadaAlCancelar()
        Dim d As String = CrearSerie("123", "Zeta Show", "Drama", "Old synopsis.")
        ' Builds a synopsisEdit handler that types the given text and then presses Accept or
        ' Cancel, so one helper covers both outcomes.
        Dim editar = Function(texto As String, aceptar As Boolean) New Func(Of Form, Boolean)(
            Function(f)
                If Not TypeOf f Is synopsisEdit Then Return False
                Dim s As synopsisEdit = CType(f, synopsisEdit)
                s.synopsis.Text = texto
                Pulsar(If(aceptar, s.btnOk, s.btnCancel))
                Return True
            End Function)
        ' The first press of Edit synopsis accepts "New synopsis." and the second cancels
        ' "Discarded.".
        Using g As New Guion(editar("New synopsis.", True), editar("Discarded.", False))
            Dim m As main = AbrirPrograma(g)
            Pulsar(m.btnEditSynopsis)
            Assert.Equal("New synopsis.", File.ReadAllText(Path.Combine(d, "synopsis.ini")))
            Assert.Equal("New synopsis.", m.sinopsis.Text)
            Pulsar(m.btnEditSynopsis)
            ' Both the file and the label still hold the accepted text after the cancel, so Cancel
            ' wrote nothing.
            Assert.Equal("New synopsis.", File.ReadAllText(Path.Combine(d, "synopsis.ini")))
            Assert.Equal("New synopsis.", m.sinopsis.Text)
            CerrarPrograma(m)
        End Using
        ' A synopsis held open elsewhere cannot be read, nor then overwritten; one whose folder is
        ' removed while it is edited cannot be written, and the editor stays open with a warning.
        Dim estado As New List(Of String)
        ' Each run records whether Accept is enabled. When it is, the run deletes the whole show
        ' folder before pressing Accept and then records DialogResult. It always finishes with
        ' Cancel so the dialog closes.
        Dim intentar As Func(Of Form, Boolean) =
            Function(f)
                If Not TypeOf f Is synopsisEdit Then Return False
                Dim s As synopsisEdit = CType(f, synopsisEdit)
                s.BeginInvoke(New Action(Sub()
                                             estado.Add(s.btnOk.Enabled.ToString)
                                             ' The colon runs both statements inside the
                                             ' single-line If, so Pulsar runs only when the folder
                                             ' was deleted.
                                             If s.btnOk.Enabled Then Directory.Delete(d, True) : Pulsar(s.btnOk)
                                             estado.Add(s.DialogResult.ToString)
                                             Pulsar(s.btnCancel)
                                         End Sub))
                Return True
            End Function
        Using g As New Guion(intentar, intentar)
            Dim m As main = AbrirPrograma(g)
            ' FileShare.None blocks every other open for as long as this stream lives. The first
            ' edit therefore cannot read the synopsis and records "False" and "None".
            Using New FileStream(Path.Combine(d, "synopsis.ini"), FileMode.Open, FileAccess.Read, FileShare.None)
                Pulsar(m.btnEditSynopsis)
            End Using
            ' The file is checked after the lock is released and before the second edit deletes
            ' the folder.
            Assert.Equal("New synopsis.", File.ReadAllText(Path.Combine(d, "synopsis.ini")))
            Pulsar(m.btnEditSynopsis)
            ' One error message comes from each attempt: the unreadable file and the failed write.
            Assert.Equal({"There was an error while performing the operation.", "There was an error while performing the operation."}, g.Mensajes.ToArray())
            ' "True" then "None" means Accept was available, but the failed write left
            ' DialogResult unset, so the editor did not close.
            Assert.Equal({"False", "None", "True", "None"}, estado.ToArray())
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub QuitarUnaSerieYQuitarTodasConDosConfirmaciones()
        ' The folders are kept in list order so that each one's existence can be matched to its
        ' show.
        Dim carpetas As String() = {CrearSerie("101", "Alpha Show"), CrearSerie("102", "Beta Show"), CrearSerie("103", "Gamma Show")}
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            ' ClearSelection makes row 1 (Beta Show) the only selected row, so only that show is
            ' removed.
            m.lista_series.ClearSelection()
            m.lista_series.Rows(1).Selected = True
            g.Respuestas("Do you want to delete the data for the current TV Show?") = "Yes"
            Pulsar(m.btnRemove1)
            ' The single message is the confirmation answered Yes.
            Assert.Equal(1, g.Mensajes.Count)
            Assert.Equal({True, False, True}, carpetas.Select(Function(c) Directory.Exists(c)).ToArray())
            Assert.Equal({"Alpha Show", "Gamma Show"}, Columna(m.lista_series, m.ctitulo.Index))
            ' Remove All asks twice; No at the second keeps everything.
            g.Respuestas("Do you want to delete all data?") = "Yes"
            Pulsar(m.btnRemove2)
            ' Three messages are counted: the earlier confirmation plus the two questions of
            ' Remove All. Only the first of those two has a Yes prepared, so nothing is deleted.
            Assert.Equal(3, g.Mensajes.Count)
            Assert.Equal(2, m.lista_series.Rows.Count)
            Assert.True(Directory.Exists(carpetas(2)))
            ' With both answers set, the second Remove All deletes every folder and empties the
            ' grid.
            g.Respuestas("This operation is irreversible, Are you sure?") = "Yes"
            Pulsar(m.btnRemove2)
            Assert.Equal(0, m.lista_series.Rows.Count)
            Assert.False(carpetas.Any(Function(c) Directory.Exists(c)))
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub ActualizarListaMuestraUnaSerieCreadaAMano()
        CrearSerie("101", "Alpha Show")
        Using g As New Guion
            Dim m As main = AbrirPrograma(g)
            ' The second show is created after the window has loaded, so it appears only if the
            ' list is read again.
            CrearSerie("102", "Beta Show")
            ' m1a is the "Update list.." menu entry.
            m.m1a.PerformClick()
            Assert.Equal({"Alpha Show", "Beta Show"}, Columna(m.lista_series, m.ctitulo.Index))
            CerrarPrograma(m)
        End Using
    End Sub

    <Fact>
    Public Sub FormatosDeVideoConocidos()
        ' Extensions are passed with their leading dot, and a compound one such as ".h.264" is
        ' accepted. "mp3", written without a dot, is rejected.
        Assert.True(formatos.valido(".mkv"))
        Assert.True(formatos.valido(".h.264"))
        Assert.False(formatos.valido("mp3"))
    End Sub
End Class
