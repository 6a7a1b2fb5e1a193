' Stand-in for Microsoft Word, reached through its interop assembly Microsoft.Office.Interop.Word.
' Word is a host program and is not rebuilt here: this keeps only the members the forms call, and
' SaveAs writes the document's paragraphs' text, one paragraph a line, to the file named.

''' <summary>Word itself; the forms start it with CreateObject("Word.Application").</summary>
<System.Runtime.InteropServices.ProgId("Word.Application")>
Public Class Application
    Public ReadOnly Property Documents As New Documents
    Public Property Visible As Boolean

    Public ReadOnly Property Application As Application
        Get
            Return Me
        End Get
    End Property

    Public Sub Quit()
    End Sub
End Class

Public Class Documents
    Public Function Add() As Document
        Return New Document
    End Function
End Class

Public Class Document
    Public ReadOnly Property Content As Range

    Public Sub New()
        Content = New Range(New Paragraphs)
    End Sub

    Public Sub SaveAs(FileName As Object)
        Dim text As New System.Text.StringBuilder
        For Each p As Paragraph In Content.Paragraphs.List
            text.Append(p.Range.Text).Append(vbCrLf)
        Next
        System.IO.File.WriteAllText(CStr(FileName), text.ToString())
    End Sub

    Public Sub Close(Optional SaveChanges As Object = Nothing)
    End Sub
End Class

Public Class Paragraphs
    Friend ReadOnly List As New List(Of Paragraph)

    Public Function Add() As Paragraph
        Dim p As New Paragraph(Me)
        List.Add(p)
        Return p
    End Function
End Class

Public Class Paragraph
    Public ReadOnly Property Range As Range

    Friend Sub New(owner As Paragraphs)
        Range = New Range(owner, Me)
    End Sub
End Class

Public Class Range
    Private ReadOnly owner As Paragraphs
    Private ReadOnly para As Paragraph

    Friend Sub New(owner As Paragraphs, Optional para As Paragraph = Nothing)
        Me.owner = owner
        Me.para = para
    End Sub

    Public ReadOnly Property Paragraphs As Paragraphs
        Get
            Return owner
        End Get
    End Property

    Public ReadOnly Property Font As New Font

    ''' <summary>As in Word, setting the text replaces what the range held.</summary>
    Public Property Text As String = ""

    ''' <summary>Adds an empty paragraph after this range's paragraph.</summary>
    Public Sub InsertParagraphAfter()
        owner.List.Insert(owner.List.IndexOf(para) + 1, New Paragraph(owner))
    End Sub
End Class

Public Class Font
    Public Property Bold As Integer
    Public Property Size As Single
    Public Property ColorIndex As WdColorIndex
End Class

Public Enum WdColorIndex
    wdBlack = 1
End Enum

Public Enum WdSaveOptions
    wdDoNotSaveChanges = 0
End Enum
