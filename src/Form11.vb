Option Explicit On
Imports System.Data.SqlServerCe

Public Class Form11

    Public Sub New()
        InitializeComponent()
        ' Button5 is wired here rather than with Handles, so adding Handles Button5.Click too
        ' would run its handler twice per click.
        AddHandler Button5.Click, AddressOf Button5_Click
    End Sub

    Private Sub Form11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)
        Button1.Enabled = True
        ' Button2.Enabled doubles as the "new exercise not yet saved" flag that Button4 checks
        ' before closing.
        Button2.Enabled = False
        Button5.Enabled = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Validate()
        Button1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = False
        Button5.Enabled = False
        ' The new row stays pending in the BindingSource until Button2 calls EndEdit.
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.AddNew()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub
    
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Validate()
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        ' ClearBeforeFill is True, so this refill replaces the rows with what the database now
        ' holds.
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)
        Button1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = True
        Button5.Enabled = True
        Me.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ασκήσεις_αντιστοίχησηςBindingNavigatorSaveItem1.Click
        Me.Validate()
        Me.Ασκήσεις_αντιστοίχησηςBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me._MyDatabase_2DataSet)
        Me.Ασκήσεις_αντιστοίχησηςTableAdapter.Fill(Me._MyDatabase_2DataSet.Ασκήσεις_αντιστοίχησης)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form28.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Button2.Enabled = True Then
            MsgBox("Please save new exercise!")
        Else
            Me.Close()
        End If
       
    End Sub
End Class
