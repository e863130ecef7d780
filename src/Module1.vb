' Prints each line of a fixed-name text file to the console, followed by an end message. If the
' file is absent, it reports that and returns without opening anything.
Option Strict On
Option Explicit On

Imports System.IO 'necessary for StreamReader 

Module Module1

    Public Class TextFromFile
        Private Const FILE_NAME As String = "MyFile.txt"

        Public Shared Sub Main()
            If Not File.Exists(FILE_NAME) Then
                Console.WriteLine("{0} does not exist.", FILE_NAME)
                Return
            End If

            Dim objReader As StreamReader
            objReader = File.OpenText(FILE_NAME)
            Dim sLine As String
            sLine = objReader.ReadLine()

            ' ReadLine gives Nothing only at the end of the stream, so blank lines still print and
            ' keep the loop going.
            Do While Not sLine Is Nothing
                Console.WriteLine(sLine)
                sLine = objReader.ReadLine()
            Loop
            Console.WriteLine("The end of the stream has been reached.")

            objReader.Close()
        End Sub
    End Class

End Module
