' Stand-in for Microsoft SQL Server, which can't be had here: it listens on 127.0.0.1 and
' speaks the part of TDS that the program's SqlClient uses (PRELOGIN without encryption,
' LOGIN7 accepting any login, SQL batches and sp_executesql RPCs), and hands every statement
' to SQLite. Datetimes are stored as days since 1900-01-01, as SQL Server counts them.
' Usage: SqlServer <database file> [port]; a new file gets the tables of colavirtual.sql.
Module Program

    Private ReadOnly Origen As New Date(1900, 1, 1)
    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case-insensitive, sort id 52.
    Private ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Function Main(args As String()) As Integer
        Dim nueva = Not File.Exists(args(0))
        Dim cadena = "Data Source=" & args(0)
        If nueva Then
            Using db = Abrir(cadena), cmd = db.CreateCommand()
                cmd.CommandText = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "colavirtual.sql"))
                cmd.ExecuteNonQuery()
            End Using
        End If
        Dim oyente As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, If(args.Length > 1, CInt(args(1)), 1433))
        oyente.Start()
        Console.WriteLine("listening on " & oyente.LocalEndpoint.ToString())
        Do
            Dim cliente = oyente.AcceptTcpClient()
            Dim hilo As New Threading.Thread(Sub() Atender(cliente, cadena))
            hilo.IsBackground = True
            hilo.Start()
        Loop
    End Function

    Private Function Abrir(cadena As String) As SqliteConnection
        Dim db As New SqliteConnection(cadena)
        db.Open()
        ' The first argument, the target type, is ignored: the result depends only on the value
        ' and the style. SQL Server's CONVERT converts to the type it names.
        db.CreateFunction("CONVERT", Function(tipo As String, valor As Object, estilo As Long) Convertir(valor, estilo))
        Return db
    End Function

    Private Sub Atender(cliente As Net.Sockets.TcpClient, cadena As String)
        Using s = cliente.GetStream(), db = Abrir(cadena)
            Do
                Dim tipo As Byte
                Dim mensaje = Leer(s, tipo)
                If mensaje Is Nothing Then Return
                Dim salida As New BinaryWriter(New MemoryStream())
                Select Case tipo
                    Case &H12 : Prelogin(salida)
                    Case &H10 : Login(salida)
                    Case &H1 : Ejecutar(db, Encoding.Unicode.GetString(mensaje, TodosLosEncabezados(mensaje), mensaje.Length - TodosLosEncabezados(mensaje)), New List(Of SqliteParameter), salida, False)
                    Case &H3 : Rpc(db, mensaje, salida)
                    Case Else : Return
                End Select
                Enviar(s, CType(salida.BaseStream, MemoryStream).ToArray())
            Loop
        End Using
    End Sub

    ' A message is one or more packets; the last one has the end-of-message bit.
    Private Function Leer(s As Stream, ByRef tipo As Byte) As Byte()
        Dim datos As New MemoryStream()
        Do
            Dim encabezado(7) As Byte
            If s.ReadAtLeast(encabezado, 8, False) < 8 Then Return Nothing
            tipo = encabezado(0)
            Dim cuerpo(encabezado(2) * 256 + encabezado(3) - 9) As Byte
            s.ReadExactly(cuerpo)
            datos.Write(cuerpo)
            If (encabezado(1) And 1) = 1 Then Return datos.ToArray()
        Loop
    End Function

    Private Sub Enviar(s As Stream, datos As Byte())
        Const Tamano = 4096 - 8
        Dim inicio = 0
        Dim paquete As Byte = 1
        Do
            Dim largo = Math.Min(Tamano, datos.Length - inicio)
            Dim ultimo = inicio + largo = datos.Length
            s.Write({4, If(ultimo, 1, 0), CByte((largo + 8) >> 8), CByte((largo + 8) And 255), 0, 0, paquete, 0})
            s.Write(datos, inicio, largo)
            inicio += largo
            paquete = CByte((paquete + 1) And 255)
            If ultimo Then Exit Do
        Loop
    End Sub

    Private Function TodosLosEncabezados(mensaje As Byte()) As Integer
        Return BitConverter.ToInt32(mensaje, 0)
    End Function

    Private Sub Prelogin(w As BinaryWriter)
        ' VERSION (6 bytes at offset 11), ENCRYPTION (1 byte at 17): not supported.
        w.Write(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 15, 0, 0, 0, 0, 0, 2})
    End Sub

    Private Sub Login(w As BinaryWriter)
        Token(w, &HE3, Sub(t)
                           t.Write(CByte(1))
                           BVarChar(t, "colavirtual")
                           BVarChar(t, "master")
                       End Sub)
        Token(w, &HE3, Sub(t)
                           t.Write(CByte(7))
                           t.Write(CByte(5))
                           t.Write(Collation)
                           t.Write(CByte(0))
                       End Sub)
        Token(w, &HE3, Sub(t)
                           t.Write(CByte(4))
                           BVarChar(t, "4096")
                           BVarChar(t, "4096")
                       End Sub)
        Token(w, &HAD, Sub(t)
                           t.Write(CByte(1))
                           t.Write(New Byte() {&H74, 0, 0, 4})
                           BVarChar(t, "SqlServer stand-in")
                           t.Write(New Byte() {15, 0, 0, 0})
                       End Sub)
        Done(w, &HFD, 0, 0, 0)
    End Sub

    Private Sub Token(w As BinaryWriter, tipo As Byte, cuerpo As Action(Of BinaryWriter))
        Dim t As New BinaryWriter(New MemoryStream())
        cuerpo(t)
        w.Write(tipo)
        w.Write(CUShort(t.BaseStream.Length))
        w.Write(CType(t.BaseStream, MemoryStream).ToArray())
    End Sub

    Private Sub BVarChar(w As BinaryWriter, texto As String)
        w.Write(CByte(texto.Length))
        w.Write(Encoding.Unicode.GetBytes(texto))
    End Sub

    Private Sub Done(w As BinaryWriter, tipo As Byte, estado As UShort, comando As UShort, filas As Long)
        w.Write(tipo)
        w.Write(estado)
        w.Write(comando)
        w.Write(filas)
    End Sub

    ' sp_executesql: the statement, its parameter declarations, then the parameters.
    Private Sub Rpc(db As SqliteConnection, mensaje As Byte(), w As BinaryWriter)
        Dim r As New BinaryReader(New MemoryStream(mensaje))
        r.ReadBytes(TodosLosEncabezados(mensaje))
        ' Any RPC other than sp_executesql is refused with an exception, whereas SQL Server runs
        ' any stored procedure it is sent.
        If r.ReadUInt16() <> &HFFFF OrElse r.ReadUInt16() <> 10 Then Throw New NotSupportedException("only sp_executesql")
        r.ReadUInt16()
        Dim valores As New List(Of SqliteParameter)
        While r.BaseStream.Position < r.BaseStream.Length
            Dim nombre = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            valores.Add(New SqliteParameter(nombre, LeerValor(r)))
        End While
        Ejecutar(db, CStr(valores(0).Value), valores.Skip(2).ToList(), w, True)
    End Sub

    Private Function LeerValor(r As BinaryReader) As Object
        Dim tipo = r.ReadByte()
        Select Case tipo
            Case &HE7, &HA7 ' NVARCHAR, VARCHAR
                r.ReadUInt16()
                r.ReadBytes(5)
                Dim largo = r.ReadUInt16()
                If largo = &HFFFF Then Return DBNull.Value
                Return If(tipo = &HE7, Encoding.Unicode, CodePagesEncodingProvider.Instance.GetEncoding(1252)).GetString(r.ReadBytes(largo))
            Case &H26, &H68, &H6F ' INTN, BITN, DATETIMN
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 1 : Return CLng(r.ReadByte())
                    Case 2 : Return CLng(r.ReadInt16())
                    Case 4 : Return CLng(r.ReadInt32())
                    Case Else
                        If tipo = &H6F Then Return r.ReadInt32() + r.ReadUInt32() / (300.0 * 86400)
                        Return r.ReadInt64()
                End Select
            Case Else
                ' Only the parameter types listed above are read. SQL Server accepts every TDS
                ' parameter type.
                Throw New NotSupportedException("parameter type " & tipo)
        End Select
    End Function

    ' What SQLite lacks of the SQL Server dialect that the program sends.
    Private Function Traducir(sql As String) As String
        sql = Regex.Replace(sql, "\bISNULL\s*\(", "IFNULL(", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\bCONVERT\s*\(\s*char\s*,", "CONVERT('char',", RegexOptions.IgnoreCase)
    End Function

    Private Function Convertir(valor As Object, estilo As Long) As Object
        If valor Is Nothing OrElse TypeOf valor Is DBNull Then Return Nothing
        Dim dias = Convert.ToDouble(valor)
        Dim tercios = CLng(Math.Round((dias - Math.Floor(dias)) * 86400 * 300))
        Select Case estilo
            Case 3 : Return Origen.AddDays(Math.Floor(dias)).ToString("dd/MM/yy", Globalization.CultureInfo.InvariantCulture)
            Case 8 : Return New TimeSpan(0, 0, CInt(tercios \ 300)).ToString("hh\:mm\:ss")
            ' Only styles 3 and 8 are known here, while SQL Server's CONVERT accepts many more.
            Case Else : Throw New NotSupportedException("CONVERT style " & estilo)
        End Select
    End Function

    Private Sub Ejecutar(db As SqliteConnection, sql As String, valores As List(Of SqliteParameter), w As BinaryWriter, rpc As Boolean)
        Dim fin As Byte = If(rpc, CByte(&HFF), CByte(&HFD))
        Dim cuerpo As New BinaryWriter(New MemoryStream())
        Try
            Using cmd = db.CreateCommand()
                cmd.CommandText = Traducir(sql)
                cmd.Parameters.AddRange(valores)
                Using lector = cmd.ExecuteReader()
                    Dim resultados = False
                    Do
                        If lector.FieldCount > 0 Then
                            resultados = True
                            Resultado(lector, cuerpo, fin)
                        End If
                    Loop While lector.NextResult()
                    If Not resultados Then
                        Dim comando As UShort = If(sql.TrimStart().StartsWith("DELETE", StringComparison.OrdinalIgnoreCase), &HC4US, &HC3US)
                        Done(cuerpo, fin, &H11, comando, lector.RecordsAffected)
                    End If
                End Using
            End Using
            Dim tokens = CType(cuerpo.BaseStream, MemoryStream).ToArray()
            ' In a batch the last DONE ends the answer: it has no DONE_MORE.
            If Not rpc Then tokens(tokens.Length - 12) = CByte(tokens(tokens.Length - 12) And &HFE)
            w.Write(tokens)
        Catch e As SqliteException
            Token(w, &HAA, Sub(t)
                               t.Write(50000)
                               t.Write(CByte(1))
                               t.Write(CByte(16))
                               t.Write(CUShort(e.Message.Length))
                               t.Write(Encoding.Unicode.GetBytes(e.Message))
                               BVarChar(t, "SqlServer")
                               BVarChar(t, "")
                               t.Write(1)
                           End Sub)
            If Not rpc Then Done(w, &HFD, 2, 0, 0)
        End Try
        If rpc Then
            w.Write(CByte(&H79))
            w.Write(0)
            Done(w, &HFE, 0, &HE0US, 0)
        End If
    End Sub

    Private Enum Tipo
        Texto
        Entero
        Fecha
    End Enum

    Private Sub Resultado(lector As SqliteDataReader, w As BinaryWriter, fin As Byte)
        Dim filas As New List(Of Object())
        Dim declarados(lector.FieldCount - 1) As String
        While lector.Read()
            Dim fila(lector.FieldCount - 1) As Object
            lector.GetValues(fila)
            For i = 0 To fila.Length - 1
                If declarados(i) Is Nothing AndAlso Not TypeOf fila(i) Is DBNull Then declarados(i) = lector.GetDataTypeName(i).ToUpperInvariant()
            Next
            filas.Add(fila)
        End While
        ' Each column's type comes from the declared SQLite type of its first non-null value. A
        ' name containing DATE gives datetime, one containing INT gives int, and anything else
        ' gives nvarchar(4000). A column with no non-null value is also sent as nvarchar(4000).
        ' SQL Server instead describes every column by its own declared type.
        Dim tipos = declarados.Select(Function(d) If(d Is Nothing, Tipo.Texto,
            If(d.Contains("DATE"), Tipo.Fecha,
            If(d.Contains("INT"), Tipo.Entero, Tipo.Texto)))).ToArray()
        w.Write(CByte(&H81))
        w.Write(CUShort(tipos.Length))
        For i = 0 To tipos.Length - 1
            w.Write(0)
            w.Write(CUShort(1))
            Select Case tipos(i)
                Case Tipo.Texto
                    w.Write(CByte(&HE7))
                    w.Write(CUShort(8000))
                    w.Write(Collation)
                Case Tipo.Entero : w.Write(New Byte() {&H26, 4})
                Case Tipo.Fecha : w.Write(New Byte() {&H6F, 8})
            End Select
            BVarChar(w, lector.GetName(i))
        Next
        For Each fila In filas
            w.Write(CByte(&HD1))
            For i = 0 To tipos.Length - 1
                Dim v = fila(i)
                If TypeOf v Is DBNull Then
                    If tipos(i) = Tipo.Texto Then w.Write(&HFFFFUS) Else w.Write(CByte(0))
                    Continue For
                End If
                Select Case tipos(i)
                    Case Tipo.Texto
                        Dim texto = Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                        w.Write(CUShort(texto.Length))
                        w.Write(texto)
                    Case Tipo.Entero
                        w.Write(CByte(4))
                        ' Integers always go out as 4-byte int, so a value outside the Int32 range
                        ' makes Convert.ToInt32 throw, and only SqliteException is caught. SQL
                        ' Server would send a bigint in 8 bytes.
                        w.Write(Convert.ToInt32(v))
                    Case Tipo.Fecha
                        Dim dias = Convert.ToDouble(v)
                        w.Write(CByte(8))
                        w.Write(CInt(Math.Floor(dias)))
                        w.Write(CUInt(Math.Round((dias - Math.Floor(dias)) * 86400 * 300)))
                End Select
            Next
        Next
        Done(w, fin, &H11, &HC1US, filas.Count)
    End Sub

End Module
