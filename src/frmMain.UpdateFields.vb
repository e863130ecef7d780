' Replaces one field in a line of text and returns the edited text; fields are runs of characters
' between spaces, or between underscores in the last function, and are counted from 1. Each
' function moves a 1-based index with Mid$, skipping separators and then one field's characters.
' At the wanted field, it removes that field's characters one at a time at a fixed position and
' inserts the new value there, so the separators around it stay unchanged. If the text ends before
' that field is reached, it returns the number of fields it saw, as a string.
Partial Public Class frmMain

    Public Function UpdateFieldsOld(ByVal myText As String, ByVal targetField As Integer, ByVal newValue As String) As String
        Dim fieldCount As Integer = 0
        Dim i As Integer = 1

        While fieldCount <> targetField And i <= Len(myText)
            fieldCount = fieldCount + 1
            While Mid$(myText, i, 1) = " "
                i = i + 1
            End While
            ' Mid$ past the end returns an empty string, which is not a space, so only the i <=
            ' Len check ends this scan at the end of the text.
            While Mid$(myText, i, 1) <> " " And i <= Len(myText)
                i = i + 1
            End While
            If fieldCount = targetField - 1 Then
                While Mid$(myText, i, 1) = " "
                    i = i + 1
                End While

                While Mid$(myText, i, 1) <> " " And i <= Len(myText)
                    ' i stays fixed while Remove shifts the rest of the string left; Remove and
                    ' Insert are 0-based, hence i - 1 against the 1-based Mid$ index.
                    myText = myText.Remove(i - 1, 1)
                End While

                myText = myText.Insert(i - 1, newValue)
                Return myText
            End If
            While Mid$(myText, i, 1) = " "
                i = i + 1
            End While
        End While
        Return Convert.ToString(fieldCount)
    End Function

    Public Function UpdateFields(ByVal myText As String, ByVal targetField As Integer, ByVal newValue As String) As String
        Dim fieldCount As Integer = 0
        Dim i As Integer = 1, startSpot As Integer

        While fieldCount <> targetField And i <= Len(myText)

            While Mid$(myText, i, 1) = " "
                i = i + 1
            End While
            ' startSpot is where the current field begins, after any leading spaces, so the field
            ' can be rescanned for removal.
            startSpot = i
            While Mid$(myText, i, 1) <> " " And i <= Len(myText)
                i = i + 1
            End While
            ' Example: "A BB C", field 2, "X": field 1 ends at 2 and fieldCount becomes 1; field 2
            ' starts at 3, both B's are removed and X is inserted, giving "A X C".
            If fieldCount = targetField - 1 Then

                If targetField = 1 Then
                    i = 1
                Else
                    i = startSpot
                End If
                While Mid$(myText, i, 1) = " "
                    i = i + 1
                End While


                While Mid$(myText, i, 1) <> " " And i <= Len(myText)
                    myText = myText.Remove(i - 1, 1)
                End While

                myText = myText.Insert(i - 1, newValue)
                Return myText
            End If

            While Mid$(myText, i, 1) = " "
                i = i + 1
            End While
            fieldCount = fieldCount + 1
        End While
        ' This is reached only when the text runs out first; for example, empty text returns "0".
        Return Convert.ToString(fieldCount)
    End Function

    ''' <summary>
    ''' Uses the same steps as UpdateFields with underscore as the separator, so spaces count as
    ''' field characters here.
    ''' </summary>
    Public Function UpdateFieldsUnderscore(ByVal myText As String, ByVal targetField As Integer, ByVal newValue As String) As String
        Dim fieldCount As Integer = 0
        Dim i As Integer = 1, startSpot As Integer

        While fieldCount <> targetField And i <= Len(myText)

            While Mid$(myText, i, 1) = "_"
                i = i + 1
            End While
            startSpot = i
            While Mid$(myText, i, 1) <> "_" And i <= Len(myText)
                i = i + 1
            End While
            If fieldCount = targetField - 1 Then

                If targetField = 1 Then
                    i = 1
                Else
                    i = startSpot
                End If
                While Mid$(myText, i, 1) = "_"
                    i = i + 1
                End While


                While Mid$(myText, i, 1) <> "_" And i <= Len(myText)
                    myText = myText.Remove(i - 1, 1)
                End While

                myText = myText.Insert(i - 1, newValue)
                Return myText
            End If

            While Mid$(myText, i, 1) = "_"
                i = i + 1
            End While
            fieldCount = fieldCount + 1
        End While
        Return Convert.ToString(fieldCount)
    End Function

End Class
