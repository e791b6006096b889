Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms.DataVisualization.Charting

' Globale Variablen und Standardformulare des Programms sind gemeinsam: Tests nacheinander
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Hilfen

    ' Standardinstanzen der Formulare (je Thread)
    Function Fenster() As EnergyAnalyzer.My.MyProject.MyForms
        Return EnergyAnalyzer.My.MyProject.Forms
    End Function

    ' Führt einen Test auf einem eigenen STA-Thread aus und schließt danach alle Fenster
    Sub AufUIThread(Test As Action)
        Dim Fehler As Exception = Nothing
        Dim UI As New Thread(Sub()
                                 Try
                                     Test()
                                 Catch ex As Exception
                                     Fehler = ex
                                 Finally
                                     For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                                         F.Dispose()
                                     Next
                                 End Try
                             End Sub)
        UI.SetApartmentState(ApartmentState.STA)
        UI.Start()
        UI.Join()
        If Fehler IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Fehler).Throw()
    End Sub

    ' Handelt am nächsten offenen Fenster mit diesem Titel (Meldung oder Dialog)
    Sub Beantworten(Titel As String, Aktion As Action(Of Form))
        Dim Uhr As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler Uhr.Tick, Sub()
                                 Dim F As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(Offen) Offen.Text = Titel)
                                 If F IsNot Nothing Then
                                     Uhr.Dispose()
                                     Aktion(F)
                                 End If
                             End Sub
        Uhr.Start()
    End Sub

    Sub Antworten(Titel As String, Antwort As DialogResult)
        Beantworten(Titel, Sub(F) F.DialogResult = Antwort)
    End Sub

    ' Löst ein geschütztes Ereignis aus, etwa "OnClick" oder "OnKeyDown"
    Sub Auslösen(Steuerelement As Control, Methode As String, Argument As EventArgs)
        Steuerelement.GetType().GetMethod(Methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Steuerelement, {Argument})
    End Sub

    ' Eine CSV-Zeile des Energiemonitors: Zeit, L1 bis L3, dann SPort1 bis SPort16
    Function Zeile(Zeit As String, L1 As String, L2 As String, L3 As String, Optional Sensoren As String = "2,2,2,2,2,2,2,2,2,2,2,2,2,2,2,2") As String
        Return Zeit & "," & L1 & "," & L2 & "," & L3 & "," & Sensoren
    End Function

    Function CsvDatei(Ordner As String, Name As String, ParamArray Zeilen() As String) As String
        Dim Pfad As String = IO.Path.Combine(Ordner, Name)
        IO.File.WriteAllLines(Pfad, {"Time Bucket,L1,L2,L3" & String.Concat(Enumerable.Range(1, 16).Select(Function(n) ",S" & n))}.Concat(Zeilen))
        Return Pfad
    End Function

    ''' <summary>
    ''' Leere Kopie der ausgelieferten Datenbank in einem neuen Ordner, auf die die Einstellungen (INI) zeigen,
    ''' mit Tageszeilen 2023 und 2024 und drei Stundenzeilen des 15.03.2024. Gibt den Ordner zurück.
    ''' </summary>
    Function TestDatenbank(Optional MitDaten As Boolean = True) As String
        Dim Ordner As String = IO.Path.Combine(IO.Path.GetTempPath(), "EA" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Ordner)
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "EmporiaVUE21.MDB"), IO.Path.Combine(Ordner, "EmporiaVUE21.MDB"))
        IO.File.Delete(AppPath() & "EnergieAnalyzer.ini")
        LadenINI()
        Abbruch = False
        DatenbankLocation = Ordner & "\"
        SpeichernINI()
        If MitDaten Then
            CsvDateiEinlesen(CsvDatei(Ordner, "Monitor-1DAY.csv",
                Zeile("12/31/2023 00:00:00", "9", "9", "9"),
                Zeile("01/15/2024 00:00:00", "10.5", "20", "No CT", "1.5,2,2,2,2,2,2,2,2,2,2,2,2,2,2,2"),
                Zeile("02/20/2024 00:00:00", "11", "21", "5", "2,No CT,2,2,2,2,2,2,2,2,2,2,2,2,2,2"),
                Zeile("03/15/2024 00:00:00", "12", "22", "6"),
                Zeile("05/10/2024 00:00:00", "13", "23", "7")))
            CsvDateiEinlesen(CsvDatei(Ordner, "Monitor-1H.csv",
                Zeile("03/15/2024 00:00:00", "1", "2", "3"),
                Zeile("03/15/2024 01:00:00", "0.5", "1", "1.5"),
                Zeile("03/15/2024 02:00:00", "0.25", "0.5", "No CT")))
        End If
        Return Ordner
    End Function

    ' täglicher Abschlag in kWh wie in Module2: ((60 - 10) * 12 * 100 / 365) / 0,30
    Public ReadOnly TagesAbschlag As Single = CSng(((60 - 10) * 12.0 * 100.0 / 365.0) / 0.3)

    Function Werte(Reihe As Series) As Double()
        Return Reihe.Points.Select(Function(Punkt) Math.Round(Punkt.YValues(0), 3)).ToArray()
    End Function

    ' Spalte der Tabelle in Form1 als Text, je Zeile
    Function Spalte(Index As Integer) As String()
        Return Fenster.Form1.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(Z) Convert.ToString(Z.Cells(Index).Value)).ToArray()
    End Function

End Module
