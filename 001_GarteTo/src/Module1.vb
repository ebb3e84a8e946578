Option Strict Off
Option Explicit On

''' <summary>
''' g_Qre takes its year and month from the clock once, when this module is first initialised.
''' </summary>
Module Module1

    '売上区分（0～2）と「全て」（3：月コンボの先頭と同じ）
    Public g_arKubun() As String = {"一般修理", "保険修理", "車検・整備", "ALL"}

    'プレビューで選んでおく年・月・区分の番号（0:全て 1～3:g_arKubun(0～2)）
    Public g_Qre() As String = {CStr(Now.Year), CStr(Now.Month), "0"}

End Module
