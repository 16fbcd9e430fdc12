' Supplies fixed read-only values: a constant macro version string, the running application's
' build version, and two long constant strings. Nothing in the class processes these values, so
' each caller decides how to use them.
Option Strict Off

Public NotInheritable Class Configs


    Public Shared ReadOnly Property MacroVersion() As String
        Get
            Return "2014-02-05"
        End Get
    End Property

    ''' <summary>
    ''' Read from the application's assembly version on each access, so it changes with every build,
    ''' unlike the constant MacroVersion.
    ''' </summary>
    Public Shared ReadOnly Property TPBuild() As String
        Get
            Return My.Application.Info.Version.ToString
        End Get
    End Property

    ''' <summary>
    ''' Returned exactly as stored. No member of this class transforms or checks the text.
    ''' </summary>
    Public Shared ReadOnly Property SelectCorruptedProjects() As String
        Get
            Return "tfmfdu!QSPK`VJE-!QSPK`OBNF!gspn!NTQ`QSPKFDUT!xifsf!QSPK`VJE!jo!)!tfmfdu!QSPK`VJE!gspn!NTQ`QSPKFDU`GSPOU`FOE!xifsf!NE`FOU`UZQF`VJE=?(BB24G6B5.76FF.5DD3.B163.E77CB6528594(!hspvq!cz!QSPK`VJE-!QGF`PCKFDU`OBNF!ibwjoh!dpvou)+*!?!2*!psefs!cz!QSPK`OBNF"
        End Get
    End Property
   

    ''' <summary>
    ''' Also returned unchanged, with any processing left to the caller.
    ''' </summary>
    Public Shared ReadOnly Property FixCorruptedProjects() As String
        Get
            Return "dsfbuf!qspdfevsf!$FodszqufeDbmm!AQSPK`VJE!vojrvfjefoujgjfs!Xjui!fodszqujpo!bt!DSFBUF!UBCMF!$NTQ`QSPKFDU`GSPOU`FOET)\QGF`VJE^!vojrvfjefoujgjfs!OPU!OVMM*!jotfsu!joup!$NTQ`QSPKFDU`GSPOU`FOET!tfmfdu!QGF`VJE!gspn!NTQ`QSPKFDU`GSPOU`FOE!xifsf!QSPK`VJE>AQSPK`VJE!boe!jtovmm)QGF`PCKFDU`OBNF-((*!jo!)tfmfdu!jtovmm)QGF`PCKFDU`OBNF-((*!gspn!NTQ`QSPKFDU`GSPOU`FOE!xifsf!QSPK`VJE>AQSPK`VJE!boe!NE`FOU`UZQF`VJE=?(BB24G6B5.76FF.5DD3.B163.E77CB6528594(!hspvq!cz!jtovmm)QGF`PCKFDU`OBNF-((*!ibwjoh!dpvou)+*!?!2*efmfuf!gspn!NTQ`QSPKFDU`GSPOU`FOE!xifsf!QSPK`VJE>AQSPK`VJE!boe!QGF`VJE!jo!)tfmfdu!QGF`VJE!gspn!$NTQ`QSPKFDU`GSPOU`FOET!xifsf!QSPK`VJE>AQSPK`VJE*"
        End Get
    End Property


End Class
