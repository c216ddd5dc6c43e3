Imports System.IO
Imports ContactNet.fendalia.common

Namespace ContactNet.Tests
    ''' <summary>
    ''' Pure helpers of the common library: GesCfgParam's key splitting and text-to-number
    ''' conversions, TimeManager's file output and DbUtil.noNull.
    ''' </summary>
    Public Class CommonTests

        <Fact>
        Public Sub SplitKeyForNumber_LeggeInizioLunghezzaDecimali()
            Dim g As New GesCfgParam()
            Dim inizio, lunghezza, decimali As Integer
            Assert.True(g.SplitKeyForNumber("5;10;2", ";"c, inizio, lunghezza, decimali))
            ' The key's start 5 comes back as 4, one less, while length and decimals pass through
            ' unchanged; a missing part or a part that is not a number makes the call return
            ' False.
            Assert.Equal({4, 10, 2}, {inizio, lunghezza, decimali})
            Assert.False(g.SplitKeyForNumber("5;10", ";"c, inizio, lunghezza, decimali))
            Assert.False(g.SplitKeyForNumber("5;x;2", ";"c, inizio, lunghezza, decimali))
        End Sub

        <Fact>
        Public Sub SplitKeyForString_LeggeInizioLunghezza()
            Dim g As New GesCfgParam()
            Dim inizio, lunghezza As Integer
            Assert.True(g.SplitKeyForString("5;10", ";"c, inizio, lunghezza))
            Assert.Equal({4, 10}, {inizio, lunghezza})
            Assert.False(g.SplitKeyForString("5", ";"c, inizio, lunghezza))
        End Sub

        <Fact>
        Public Sub StrToDec_UltimeCifreSonoDecimali()
            Dim g As New GesCfgParam()
            ' The last decimali digits become the fraction, so 12345 with 2 gives 123.45 and the
            ' sign is kept; too few digits or any letter give 0, and spaces around the number are
            ' ignored.
            Assert.Equal(123.45D, g.StrToDec("12345", 2))
            Assert.Equal(0.45D, g.StrToDec("45", 2))
            Assert.Equal(-123.45D, g.StrToDec("-12345", 2))
            Assert.Equal(0D, g.StrToDec("5", 2))
            Assert.Equal(12D, g.StrToDec(" 12 ", 0))
            Assert.Equal(0D, g.StrToDec("1a345", 2))
        End Sub

        <Fact>
        Public Sub StrToInt_TestoNonNumericoDaZero()
            Dim g As New GesCfgParam()
            Assert.Equal(42, g.StrToInt("42"))
            ' Empty text, Nothing and letters all convert to 0 instead of throwing.
            Assert.Equal(0, g.StrToInt(""))
            Assert.Equal(0, g.StrToInt(Nothing))
            Assert.Equal(0, g.StrToInt("abc"))
        End Sub

        <Fact>
        Public Sub TimeManager_ScriveUnaRigaPerTempo()
            Dim file As String = Path.GetTempFileName()
            Dim t As New TimeManager(file)
            Dim inizio As New DateTime(2026, 1, 1, 10, 0, 0)
            t.add(inizio, inizio.AddSeconds(90), "caricamento")
            t.toFile()
            ' One line per entry: the label padded to 40 characters, an arrow and the span as
            ' hh:mm:ss, so 90 seconds gives 00:01:30, then a blank line.
            Assert.Equal("caricamento".PadRight(40) & " --> 00:01:30" & vbCrLf & vbCrLf, IO.File.ReadAllText(file))
            IO.File.Delete(file)
        End Sub

        <Fact>
        Public Sub NoNull_SostituisceSoloDBNull()
            Assert.Equal("x", DbUtil.noNull(DBNull.Value, "x"))
            Assert.Equal(3, DbUtil.noNull(3, 0))
        End Sub

    End Class
End Namespace
