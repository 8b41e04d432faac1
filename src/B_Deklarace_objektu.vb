Imports System.Drawing.Imaging


''' <summary>
''' Module members are program-wide shared state that any code can read or write without qualifying
''' the name.
''' </summary>
Module B_Deklarace_objektu
    Public Latkax, Latkay As String
    Public Pomerx, Pomery As Single
    Public Koncentrace As Single
    ''' <summary>
    ''' Every name here is Object, so member calls on them bind late, at run time.
    ''' </summary>
    Public MaterialAbs, TypSpoje, MaterialIzol, VolbaZad1, VolbaZad2, PrestupHpp1a, SalaniHsp1a, PrestupHpz2abs, PrestupHpp2abs, Turbproudeni, Lamproudeni, Vypocet1, Vypocet2, TeplotaIN, Graf, InstalKol1, InstalKol2 As Object

    ''' <summary>
    ''' A Visual Basic Collection indexes from 1.
    ''' </summary>
    Public ObrazekGrafu As New Collection
    Public GrafW, GrafH As Integer

    Public txtfile As Object


End Module
