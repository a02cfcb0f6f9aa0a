Imports System.IO
Imports System.Windows.Forms
Imports Xunit

' Drives the real Form1, shown from the folder that holds tbl.dat and help.txt, as the program is started.
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As nishin.Form1

    Public Sub New()
        Directory.SetCurrentDirectory(Path.GetDirectoryName(GetType(nishin.Form1).Assembly.Location))
        form = New nishin.Form1()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Types each text into the input box in turn and returns the two outputs.
    Private Function Convert(input As String, output1 As String, output2 As String, ParamArray texts As String()) As String()
        For Each typed In texts
            Find(input).Text = typed
        Next
        Return {Find(output1).Text, Find(output2).Text}
    End Function

    <Fact>
    Public Sub StartOpensWithIconAndTableLoaded()
        Assert.True(form.Visible)
        Assert.NotNull(form.Icon)
        Assert.Equal(3, CType(Find("TabControl1"), TabControl).TabPages.Count)
        Dim table = CType(GetType(nishin.Form1).GetField("dbRecord", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form), Array)
        Assert.Equal({"0", "0", "0"}, Fields(table.GetValue(1)))
        Assert.Equal({"255", "11111111", "FF"}, Fields(table.GetValue(256)))
    End Sub

    Private Shared Function Fields(record As nishin.Form1.db_Record) As String()
        Return {CStr(record.db10), record.db2, record.db16}
    End Function

    <Fact>
    Public Sub DecimalGivesBinaryAndHexadecimal()
        Assert.Equal({"1010", "A"}, Convert("TextBox10_10", "TextBox10_2", "TextBox10_16", "10"))
        Assert.Equal({"11111111", "FF"}, Convert("TextBox10_10", "TextBox10_2", "TextBox10_16", "255"))
    End Sub

    <Fact>
    Public Sub BinaryGivesDecimalAndHexadecimal()
        Assert.Equal({"255", "FF"}, Convert("TextBox2_2", "TextBox2_10", "TextBox2_16", "11111111"))
    End Sub

    <Fact>
    Public Sub HexadecimalGivesDecimalAndBinary()
        Assert.Equal({"10", "1010"}, Convert("TextBox16_16", "TextBox16_10", "TextBox16_2", "A"))
    End Sub

    ' Each input first finds a record, then a value with none must empty the outputs.
    <Fact>
    Public Sub ValueWithNoRecordEmptiesOutputs()
        Assert.Equal({"", ""}, Convert("TextBox10_10", "TextBox10_2", "TextBox10_16", "25", "256"))
        Assert.Equal({"", ""}, Convert("TextBox10_10", "TextBox10_2", "TextBox10_16", "25", "9e9"))
        Assert.Equal({"", ""}, Convert("TextBox2_2", "TextBox2_10", "TextBox2_16", "0", "0011"))
        Assert.Equal({"", ""}, Convert("TextBox16_16", "TextBox16_10", "TextBox16_2", "F", "ff"))
    End Sub

    <Fact>
    Public Sub HelpButtonsOpenHelpText()
        Assert.True(File.Exists("help.txt"))
        ' One Help button a tab; a button is clicked only while its tab is shown.
        For Each button In {"Button2", "Button3", "Button1"}
            CType(Find("TabControl1"), TabControl).SelectedTab = Find(button).Parent
            CType(Find(button), Button).PerformClick()
        Next
    End Sub
End Class
