' Loads a lookup table from tbl.dat into dbRecord when the form opens, then keeps three groups of
' text boxes in sync with it. Typing into TextBox10_10, TextBox2_2 or TextBox16_16 scans the table
' for the first record whose db10, db2 or db16 field matches. It then shows that record's other
' two fields, or clears both boxes when nothing matches. Button1, Button2 and Button3 each open
' help.txt in Notepad.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Public Structure db_Record
        Dim db10 As Integer
        Dim db2 As String
        Dim db16 As String
    End Structure

    ''' <summary>
    ''' Slots run 0 to 256, but only 1 to 256 are loaded and searched. Unfilled slots keep db10 = 0
    ''' and Nothing strings.
    ''' </summary>
    Dim dbRecord(256) As db_Record

    <STAThread()> _
    Public Shared Sub Main()
        System.Windows.Forms.Application.Run(New Form1)
    End Sub


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        FileOpen(1, "tbl.dat", OpenMode.Input)

        i = 0
        Do Until EOF(1)
            ' i is incremented before reading, so the first record lands in slot 1.
            i = i + 1
            ' Each record is read as three fields in the order db10, db2, db16.
            Input(1, dbRecord(i).db10)
            Input(1, dbRecord(i).db2)
            Input(1, dbRecord(i).db16)
        Loop
        FileClose(1)
    End Sub

    Private Sub TextBox10_10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10_10.TextChanged
        Dim i As Integer
        Dim value10 As Double

        ' Val yields 0 for non-numeric or empty text. Math.Round rounds halves to even, so "2.5"
        ' becomes 2 and "3.7" becomes 4.
        value10 = Math.Round(Val(TextBox10_10.Text))
        For i = 1 To 256
            If dbRecord(i).db10 = value10 Then
                TextBox10_2.Text = dbRecord(i).db2
                TextBox10_16.Text = dbRecord(i).db16
                Exit Sub
            End If
        Next
        TextBox10_2.Text = ""
        TextBox10_16.Text = ""
    End Sub

    Private Sub TextBox2_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2_2.TextChanged
        Dim i As Integer
        Dim value2 As String

        value2 = TextBox2_2.Text
        For i = 1 To 256
            ' VB string equality treats Nothing as "", so clearing the box matches the first
            ' unfilled slot.
            If dbRecord(i).db2 = value2 Then
                TextBox2_10.Text = dbRecord(i).db10
                TextBox2_16.Text = dbRecord(i).db16
                Exit Sub
            End If
        Next
        TextBox2_10.Text = ""
        TextBox2_16.Text = ""
    End Sub

    Private Sub TextBox16_16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16_16.TextChanged
        Dim i As Integer
        Dim value16 As String

        value16 = TextBox16_16.Text
        For i = 1 To 256
            If dbRecord(i).db16 = value16 Then
                TextBox16_10.Text = dbRecord(i).db10
                TextBox16_2.Text = dbRecord(i).db2
                Exit Sub
            End If
        Next
        TextBox16_10.Text = ""
        TextBox16_2.Text = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The help buttons all run this same command.
        Shell("notepad.exe help.txt", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Shell("notepad.exe help.txt", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Shell("notepad.exe help.txt", AppWinStyle.NormalFocus)
    End Sub

End Class
