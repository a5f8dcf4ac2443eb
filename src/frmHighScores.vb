Imports System.IO
Public Class frmHighScores

    Dim line As String
    Dim parts() As String
    Dim path As String = Application.StartupPath & "\Highscores.txt"
    Dim radius As Integer = 15

    ' *.*~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~*.*
    ' *.*  Subroutine populates grid with data  *.*
    ' *.*~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~~*.*
    Private Sub LoadGrid()

        ' Declares variables
        Dim counter As Integer = 0

        Try
            Using fin As New StreamReader(path)
                Do
                    line = fin.ReadLine()
                    If line IsNot Nothing Then
                        counter += 1
                    End If
                Loop While line IsNot Nothing
                fin.Dispose()
            End Using
        Catch ex As Exception
        End Try

        ' A missing or empty file leaves counter at 0, so the grid's row count is never set.
        If counter = 0 Then
            Exit Sub
        End If

        ' Sizing the grid from the first pass lets the second pass index Rows(counter) directly; a
        ' file of 3 lines gives rows 0 to 2.
        dgv.RowCount = counter

        line = ""
        counter = 0

        Try
            Using fin As New StreamReader(path)
                Do
                    line = fin.ReadLine()

                    If line IsNot Nothing Then

                        ' A line with fewer than two commas makes parts(2) throw, and the Catch
                        ' below stops the fill at that row.
                        parts = line.Split(",")

                        dgv.Rows(counter).Cells(0).Value = parts(0)
                        dgv.Rows(counter).Cells(1).Value = parts(1)
                        dgv.Rows(counter).Cells(2).Value = parts(2)
                        dgv.Invalidate()

                        counter += 1

                    End If

                Loop While line IsNot Nothing

                fin.Dispose()

            End Using
        Catch ex As Exception
        End Try

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub frmHighScores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Insures forms smooth edges.
        RoundMyCorners(radius)
        LoadGrid()
    End Sub

End Class
