Imports System.IO
Imports Xunit

' The forms share file number 1, My.Forms and the files in My Documents\Education: one test at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers
    ''' <summary>The folder of the .CT3 files, created if missing.</summary>
    Function Edu() As String
        Edu = Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "Education")
        Directory.CreateDirectory(Edu)
    End Function

    ''' <summary>One record of a .CT3 file: 40 quoted fields, the given ones first.</summary>
    Function Rec(ByVal ParamArray v() As String) As String
        Dim f(39) As String
        For i = 0 To 39
            f(i) = """" & If(i < v.Length, v(i), "") & """"
        Next
        Return String.Join(",", f)
    End Function

    ''' <summary>Writes a .CT3 file in Education from its header, indices, absorption and thickness records.</summary>
    Sub WriteCt3(ByVal name As String, ByVal header As String, ByVal n As String, ByVal k As String, ByVal d As String)
        File.WriteAllLines(Path.Combine(Edu(), name), {header, n, k, d})
    End Sub
End Module
