Module promenne
    ' *** PROMENNE ***

    Structure surovina
        Dim nazev As String
        Dim cena As Single
        Dim pozn As String              'poznámka (technické detaily, dodavatel atd.) 
        Dim vlh, ztr As Single
        ''' <summary>
        ''' Stays Nothing until Saktivuj runs, so indexing a fresh surovina throws.
        ''' </summary>
        Dim slozeni() As oxid
        Sub Saktivuj()
            ' ReDim without Preserve replaces the array, so calling this again discards any oxides
            ' already stored; it gives indices 0 to 100.
            ReDim slozeni(100)
        End Sub
    End Structure

    Structure sklo
        Dim nazev As String
        Dim pozn As String              'poznámka (technické detaily)  
        ''' <summary>
        ''' Stays Nothing until Gaktivuj runs.
        ''' </summary>
        Dim navazka() As oxid
        Sub Gaktivuj()
            ' Also drops earlier contents; indices 0 to 30 give 31 oxide entries.
            ReDim navazka(30)
        End Sub
    End Structure

    Structure cena
        Dim sklo As Single
        Dim kmen As Single
    End Structure

    Structure oxid                      'oxid, krystalová voda, ztráta žíháním, nečistoty atd.
        Dim vzorec As String
        Dim obsah As Single
    End Structure

    Structure udaj                      'obecná struktura pro uložení názvu,hodnoty1 a hodnoty 2
        Dim vzorec As String
        Dim udaj1 As Single
        Dim udaj2 As Single
    End Structure


    Public isu, iox, isk As Integer
    Public oxpoz, surpoz, sklopoz As Integer
    ''' <summary>
    ''' Upper bounds are inclusive, so 1001 raw materials, 1001 oxides and 20001 glasses fit; each
    ''' element's inner array still needs its activation call.
    ''' </summary>
    Public sur1(1000) As surovina
    Public ox(1000) As oxid
    Public skl(20000) As sklo
    Public sur As surovina
    Public kyslic As oxid
    Public glass As sklo
    Public cesta As String 'cesta do složky KMEN
    Public dcesta As String 'databazova cesta
    Public jaz As Integer 'jazykova mutace 0= cesky 1 = slovensky 2= anglicky ..
    Public kmenini As String 'konfiguracni soubor kmen.ini
    Public heslo As String 'Heslo pro přístup do databáze
    Public login As String 'login pro přístup do databáze
    ''' <summary>
    ''' One As clause types every array on the line as udaj, each with 101 entries.
    ''' </summary>
    Public hust(100), nd(100), disp(100) As udaj 'struktura názvu vzorce vlastnosti skla
    Public abbe(100), rozt(100), cp(100), tepel(100), teplot(100) As udaj
    Public ye(100), lakat_a(100), lakat_b(100), lakat_t(100) As udaj
    Public tx(3, 250) As String 'text výstupního pole
    Public slozeni(100) As udaj 'struktura názvu vzorce oxidu a složení oxidu ve skle
    Public sklsez(20000) As String
    Public ao, asu, ag As Single 'součty atomů obsažených v oxidu, suroviné a skle
    Public kc As cena 'kmen a cena ve struktuře
    Public pos As Integer 'pomocná proměnná pro mazání složek sklad a oxidy
    Public demo As Boolean = True
    Public pox As Integer
    Public psk As Integer
    Public psu As Integer 'navýšení pozic prvků při opětovném přidání
    Public navsur As Single 'přenos sobsahu vlhkosti suroviny z prog. 3 do 4.
    Public kg As Single 'kg kmene z prog4
    Public moly As Single 'molekulární hmotnost
    Public isur As Short 'max pozice obsahu Vsadky (surovina) kyslíkatého skla
    Public maz As Boolean
    Public imaz As Short 'globální proměnná pro počítaní pozic při mazání z oxidy
    Public m As Short 'pozice z které se mazalo
    Public kila As Single 'velikost kmene v kg.
    Public mazskl As Integer 'globální pozice skla při mazání
    Public hledej, vymazsklo As String 'hledej pro vyhledání polozky a vymazsklo pro oduložení nazvu vymazavaného skla
    Public vyberindex As Integer 'globální proměnná pro výběr indexu

End Module
