''' <summary>
''' The current workstation: its kind (Type: Central, Magasin or Caisse) and its label print settings, read
''' from Poste.ini beside the program; setting a print setting writes it back.
''' </summary>
Public Module MyPoste

    Private ReadOnly FileName As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Poste.ini")

    Private Function GetValue(ByVal key As String) As String
        Dim line = IO.File.ReadAllLines(FileName).FirstOrDefault(Function(l) l.StartsWith(key & "="))
        Return If(line Is Nothing, "", line.Substring(key.Length + 1).Trim())
    End Function

    Private Sub SetValue(ByVal key As String, ByVal value As Object)
        Dim lines = IO.File.ReadAllLines(FileName).ToList()
        Dim i = lines.FindIndex(Function(l) l.StartsWith(key & "="))
        If i < 0 Then
            lines.Add("")
            i = lines.Count - 1
        End If
        lines(i) = key & "=" & value.ToString()
        IO.File.WriteAllLines(FileName, lines)
    End Sub

    Public ReadOnly Property IsCaisse As Boolean
        Get
            Return GetValue("Type") = "Caisse"
        End Get
    End Property

    Public ReadOnly Property IsCentral As Boolean
        Get
            Return GetValue("Type") = "Central"
        End Get
    End Property

    Public Property PrintEtiqGroupByMag As Boolean
        Get
            Return GetValue("PrintEtiqGroupByMag") = Boolean.TrueString
        End Get
        Set(ByVal value As Boolean)
            SetValue("PrintEtiqGroupByMag", value)
        End Set
    End Property

    ''' <summary>A <see cref="defs.PrintEtiqSort"/> value; undefined when none is stored.</summary>
    Public Property PrintEtiqSort As Integer
        Get
            Return CInt(Val(GetValue("PrintEtiqSort")))
        End Get
        Set(ByVal value As Integer)
            SetValue("PrintEtiqSort", value)
        End Set
    End Property

End Module
