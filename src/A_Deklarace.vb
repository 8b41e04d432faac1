''' <summary>
''' Holds the program's shared state as public module variables. These cover temperatures, material
''' and fluid properties, collector dimensions, tube and joint data, and result arrays. Routines in
''' other modules read and write them directly, so values persist between calls and one routine's
''' results become the next one's inputs.
''' </summary>
Module A_Deklarace
    ''' <summary>
    ''' In VB.NET the trailing As Single applies to every name in the list, not only the last.
    ''' </summary>
    Public Tin, Tabs, TabsK, Tm, TmK, Dt, Tp1, Tp2, Tz1, Tz2, Tout As Single
    Public Gr123, Nu123, Kin123, Pr123, Qu, FR, Fscarou As Single
    Public lambdavzd123, malem, G, Ta, fi, W, Beta, BetaSt, estr, Rk As Single
    Public eta, k, hi As Single
    Public Tf, Nu, F, Tanh, Konstx, enaminusx, enax, em, hpz1a As Single
    Public lambdaw, hustotaw, aw, kinvisw, dynvisw, cw As Single
    Public lambdas, hustotas, aes, kinviss, dynviss, cs As Single
    Public Ww, Rew, Prw, Prs As Single


    '-----Casti kolektoru z hlediska vypoctu
    Public n, i, j, l, o As Integer
    'Absorber
    Public La, Ha, Lg, Hg, Bc, dp2abs, dz2abs, Aa, Ag, Ab, Lf1, Lf2, Lf, Lc As Single
    Public dabs, alfaAbs, lambdaAbs, eabsp, eabsz As Single
    'Trubka
    Public taualfa, Ltrubek, nt, Roztec As Single
    'Spoj trubky
    Public di, de, Tspoje, Sspoje, Lambdaspoje, cspoj As Single
    'Media
    Public m, M1 As Single
    Public dskla, taun, ron, Odrazivost As Single
    'Zadni izolace
    Public ezp1, ezp2, lambda0, lambda1, lambda2 As Single
    Public eizol, ez1, diz, lambdaiz As Single


    Public Rizol As Single
    ''' <summary>
    ''' A bound of 400 gives indices 0 to 400, so each array has 401 string slots.
    ''' </summary>
    Public PoleTmred(400) As String
    Public PoleTinred(400) As String
    Public PoleTabsred(400) As String
    Public PoleEta(400) As String
    Public PoleOsax(400) As String
    Public PoleOsay(400) As String

    Public Up, Uz, U As Single
    Public Tmred, Tabsred, Tinred As Single
    Public Tstag, ProudeniTrubkou As String
    Public p, Tmredeta0 As Single
    Public Osax, Osay As String
    ''' <summary>
    ''' Geometrie fills these with copies rounded to two decimals.
    ''' </summary>
    Public Bcprint, Aaprint, Agprint, Abprint, Rizolprint As Single

    Public SBconst, PI, grav As Single
    Public PocetHodnot As Integer

End Module
