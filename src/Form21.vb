' Holds the form-level state of Form21, a designer-generated partial form class, and declares
' fields only. The fields are integer counters, double totals, parallel groups of string fields, a
' run of numbered Boolean flags, and integer groups that each have a sum field. The imports make
' sound, GDI+ drawing, and SQL Server and SQL Server Compact client types available to the class.
' Each field is private to the form instance and keeps its value between events.
Imports System.Media
Imports System.Drawing.Graphics
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Like every Integer field here, sen starts at 0 until assigned.
    ''' </summary>
    Dim sen As Integer

    ''' <summary>
    ''' Both Double totals start at 0.0.
    ''' </summary>
    Dim totsum, totsum20 As Double
    Dim numex1, numex2, numex3, numex4, numex5, numex6, totnumex As Integer


    ''' <summary>
    ''' Ten rows numbered 0 to 9 hold three parallel String fields each, with their sum fields on
    ''' the last row; every String starts as Nothing.
    ''' </summary>
    Dim frnb0, senb0, trnb0 As String
    Dim frnb1, senb1, trnb1 As String
    Dim frnb2, senb2, trnb2 As String
    Dim frnb3, senb3, trnb3 As String
    Dim frnb4, senb4, trnb4 As String
    Dim frnb5, senb5, trnb5 As String
    Dim frnb6, senb6, trnb6 As String
    Dim frnb7, senb7, trnb7 As String
    Dim frnb8, senb8, trnb8 As String
    Dim frnb9, senb9, trnb9 As String
    Dim sumfrnb, sumsenb, sumtrnb As String

    ''' <summary>
    ''' This is a second set with the same shape, marked by the A suffix, so both sets can hold
    ''' values side by side.
    ''' </summary>
    Dim frnb0A, senb0A, trnb0A As String
    Dim frnb1A, senb1A, trnb1A As String
    Dim frnb2A, senb2A, trnb2A As String
    Dim frnb3A, senb3A, trnb3A As String
    Dim frnb4A, senb4A, trnb4A As String
    Dim frnb5A, senb5A, trnb5A As String
    Dim frnb6A, senb6A, trnb6A As String
    Dim frnb7A, senb7A, trnb7A As String
    Dim frnb8A, senb8A, trnb8A As String
    Dim frnb9A, senb9A, trnb9A As String
    Dim sumfrnbA, sumsenbA, sumtrnbA As String

    Dim stunb, exenb As String

    ''' <summary>
    ''' There are 135 Boolean flags, numbered 60 through 194, and all are False until set.
    ''' </summary>
    Dim col60, col61, col62, col63, col64, col65, col66, col67, col68, col69 As Boolean
    Dim col70, col71, col72, col73, col74, col75, col76, col77, col78, col79 As Boolean
    Dim col80, col81, col82, col83, col84, col85, col86, col87, col88, col89 As Boolean
    Dim col90, col91, col92, col93, col94, col95, col96, col97, col98, col99 As Boolean
    Dim col100, col101, col102, col103, col104, col105, col106, col107, col108, col109 As Boolean
    Dim col110, col111, col112, col113, col114, col115, col116, col117, col118, col119 As Boolean
    Dim col120, col121, col122, col123, col124, col125, col126, col127, col128, col129 As Boolean
    Dim col130, col131, col132, col133, col134, col135, col136, col137, col138, col139 As Boolean
    Dim col140, col141, col142, col143, col144, col145, col146, col147, col148, col149 As Boolean
    Dim col150, col151, col152, col153, col154, col155, col156, col157, col158, col159 As Boolean
    Dim col160, col161, col162, col163, col164, col165, col166, col167, col168, col169 As Boolean
    Dim col170, col171, col172, col173, col174, col175, col176, col177, col178, col179 As Boolean
    Dim col180, col181, col182, col183, col184, col185, col186, col187, col188, col189 As Boolean
    Dim col190, col191, col192, col193, col194 As Boolean

    ''' <summary>
    ''' Each group's sum is its own field, so it only changes when assigned and does not follow its
    ''' five members.
    ''' </summary>
    Dim pq1a, pq1b, pq1c, pq1d, pq1e, sumpq1 As Integer
    Dim pq2a, pq2b, pq2c, pq2d, pq2e, sumpq2 As Integer
    Dim matca, matcb, matcc, matcd, matce, summatc As Integer
    Dim mult1, mult2, mult3, mult4, mult5, summult As Integer
    Dim fil1, fil2, fil3, fil4, fil5, sumfil As Integer
    Dim trf1, trf2, trf3, trf4, trf5, sumtrf As Integer

End Class
