Imports System.Text.RegularExpressions

Namespace WinForm
''' <summary>
''' Evaluates formulas by rewriting the text over and over. Each regex replaces an innermost piece
''' whose arguments are already plain values with its result. Numbers and boolean words come back
''' padded with spaces, and strings come back wrapped in qualifiers.
''' </summary>
Public Module Functions
    Enum ValidTypes
        TypeString
        TypeByte
        TypeShort
        TypeInteger
        TypeLong
        TypeSingle
        TypeDouble
        TypeDecimal
        TypeDateTime
        TypeBoolean
    End Enum
    Public Const cExtXml As String = ".xml"
    Public Const cExtCsv As String = ".csv"
    Public Const cExtHtm1 As String = ".htm"
    Public Const cExtHtm2 As String = ".html"
    ''' <summary>
    ''' Set at the start of every Evaluate call and read by the match callbacks, which have no other
    ''' access to lTrue and lFalse.
    ''' </summary>
    Friend fTrue As String
    Friend fFalse As String
    ''' <summary>
    ''' Validazione del Tipo del Valore
    ''' </summary>
    ''' <param name="value">Valore da Validare</param>
    ''' <param name="Type"> Tipo da Validare</param>
    ''' <returns>Valore Booleano di Validazione</returns>
    Public Function Validate(ByVal value As String, ByVal Type As ValidTypes) As Boolean
        ' A value is valid when the matching VB conversion does not throw. For example, "300"
        ' fails TypeByte because CByte overflows. Conversions follow the current culture.
        Try
            Select Case Type
                ' Any text is a valid string, so no conversion is tried.
                Case ValidTypes.TypeString
                    Return True
                Case ValidTypes.TypeByte
                    Dim b As Byte = CByte(value)
                Case ValidTypes.TypeShort
                    Dim h As Short = CShort(value)
                Case ValidTypes.TypeInteger
                    Dim i As Integer = CInt(value)
                Case ValidTypes.TypeLong
                    Dim l As Long = CLng(value)
                Case ValidTypes.TypeSingle
                    Dim x As Single = CSng(value)
                Case ValidTypes.TypeDouble
                    Dim d As Double = CDbl(value)
                Case ValidTypes.TypeDecimal
                    Dim c As Decimal = CDec(value)
                Case ValidTypes.TypeDateTime
                    Dim t As DateTime = CDate(value)
                Case ValidTypes.TypeBoolean
                    Dim y As Boolean = CBool(value)
            End Select
            ' Reached only when the conversion above succeeded. The locals exist only to force
            ' that conversion.
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Calcola il valore di una espressione (in stile Xml XPath)
    ''' </summary>
    ''' <param name="expr">Espressione stringa da valutare</param>
    ''' <param name="lTrue">Valore stringa da considerare come TRUE</param>
    ''' <param name="lFalse">Valore stringa da considerare come FALSE</param>
    ''' <param name="raggruppamentoCifre">Carattere separatore nel raggruppamento cifre</param>
    ''' <param name="separatoreDecimale">Carattere separatore decimale</param>
    ''' <param name="qualificatore">Carattere di qualifica delle stringhe e delle date</param>
    ''' <returns>Risultato stringa dell'espressione</returns>
    Function Evaluate(ByVal expr As String, _
                      Optional ByVal lTrue As String = "1", _
                      Optional ByVal lFalse As String = "0", _
                      Optional ByVal raggruppamentoCifre As String = ".", _
                      Optional ByVal separatoreDecimale As String = ",", _
                      Optional ByVal qualificatore As String = "'") As String
        ' Marker that stands in for a doubled qualifier inside a string literal. This lets p3Q,
        ' which allows no qualifier inside, still match the whole literal. It is turned back into
        ' a doubled qualifier only when the final result is a string.
        Const qualifOut As String = ChrW(7)
        Dim ps = "\s*"
        Dim po = "\("
        Dim pc = "\)"
        ' Lookbehind that needs an odd number of qualifiers before the position, so it matches
        ' only inside a string literal. With the defaults, 'it''s' becomes 'it' + ChrW(7) + 's'.
        Dim noEmbeddedQualif = "(?<=^(?:[^\" + qualificatore + "]*\" + qualificatore + "[^\" + qualificatore + "]*\" + qualificatore + ")*(?:[^\" + qualificatore + "]*\" + qualificatore + "[^\" + qualificatore + "]*))"
        ' Lookbehind that needs an even number of qualifiers before the position. Operators,
        ' constants and function names are then only touched outside string literals, so 'a+b'
        ' stays text.
        Dim compQualifEmbedded = "(?<=^(?:(?:[^\" + qualificatore + "]*)|(?:[^\" + qualificatore + "]*\" + qualificatore + "[^\" + qualificatore + "]*\" + qualificatore + "[^\" + qualificatore + "]*)*))"
        ' Word borders keep names from matching inside longer names. "sin" in "asin(" is not
        ' matched because "a" comes before it, and the constant "e" in "exp" is not matched
        ' because "x" follows.
        Dim bordSStart = "(?<=^|[^A-Za-z0-9])"
        Dim bordSEnd = "(?=$|[^A-Za-z0-9])"
        Dim p3Q = "(\" + qualificatore + "[^\" + qualificatore + "]*\" + qualificatore + ")"
        ' The callbacks compare against these words and emit them as boolean results. They are set
        ' before pb is built from them, or the first call in a process would see them empty.
        fTrue = lTrue
        fFalse = lFalse
        Dim pb = "(" + fTrue + "|" + fFalse + ")"
        Dim pi = "(\-?\d+)"
        ' Signed integer or decimal number using separatoreDecimale, escaped so "." would match
        ' literally. With the default "," it matches "-3,5" and "42".
        Dim pd = "((?:\-?\d+\" + separatoreDecimale + "\d+)|(?:\-?\d+))"
        ' Like pd, but it also accepts a leading "+" and a trailing separator with no digits.
        Dim pn = "([-+]?\d+" + separatoreDecimale + "?\d*)"
        Dim p3Qs = ps + p3Q + ps
        Dim pbs = ps + pb + ps
        Dim pis = ps + pi + ps
        Dim pds = ps + pd + ps
        Dim pns = ps + pn + ps
        ' Like pds, for the arguments of a list: a decimal separator right beside another one is the
        ' list's comma, so with the default "," max(3,9,4) has three arguments and a padded result
        ' such as " 2,5 " stays one number.
        Dim pdls = ps + "((?:(?<!\" + separatoreDecimale + ")\-?\d+\" + separatoreDecimale + "\d+(?!\" + separatoreDecimale + "))|(?:\-?\d+))" + ps
        Dim reDoubleQualifier As New Regex(noEmbeddedQualif + "(\" + qualificatore + "\" + qualificatore + ")", RegexOptions.IgnoreCase)
        ' Removes the digit-grouping character between digits outside strings. With the defaults,
        ' 1.234,5 becomes 1234,5.
        Dim reRemoveNoSgnfDigits As New Regex(compQualifEmbedded + "(\d*)\" + raggruppamentoCifre + "(\d*)", RegexOptions.IgnoreCase)
        ' Constants are replaced once, before the loop, and only as whole words outside strings.
        Dim reConstants As New Regex(compQualifEmbedded + bordSStart + "(e|pi|back|cr|crlf|escape|formfeed|lf|newline|nullchar|quote|space|tab|verticaltab)" + bordSEnd, RegexOptions.IgnoreCase)
        Dim reMathPower As New Regex(compQualifEmbedded + pds + "(\^)" + pds, RegexOptions.IgnoreCase)
        Dim reMathPlusMinus As New Regex(compQualifEmbedded + pds + "([-+])" + pds, RegexOptions.IgnoreCase)
        Dim reMathMultiDiv As New Regex(compQualifEmbedded + pds + "([*/])" + pds, RegexOptions.IgnoreCase)
        Dim reMathNoPar As New Regex(compQualifEmbedded + bordSStart + "(rnd)" + po + ps + pc, RegexOptions.IgnoreCase)
        Dim reFunc1N As New Regex(compQualifEmbedded + bordSStart + "(exp|log|log10|round|abs|sign|ceiling|floor|sqr|sqrt|sin|cos|tan|asin|acos|atan)" + po + pds + pc, RegexOptions.IgnoreCase)
        Dim reFunc2N As New Regex(compQualifEmbedded + bordSStart + "(atan2|divrem)" + po + pds + "," + pds + pc, RegexOptions.IgnoreCase)
        Dim reFuncnN As New Regex(compQualifEmbedded + bordSStart + "(min|max)" + po + pdls + "(?:," + pdls + ")+" + pc, RegexOptions.IgnoreCase)
        Dim reOpMultiPlus As New Regex(compQualifEmbedded + "([-+/*^])" + ps + "\" + "+", RegexOptions.IgnoreCase)
        ' Two minus signs in a row outside strings become "+" later in each pass.
        Dim reOpMultiMinus As New Regex(compQualifEmbedded + "\-" + ps + "\-", RegexOptions.IgnoreCase)
        ' Strips parentheses around a bare number. bordSStart before "(" stops this from firing on
        ' a call such as sqrt(5), whose "(" follows a letter.
        Dim reFunc0N As New Regex(compQualifEmbedded + bordSStart + po + pns + pc, RegexOptions.IgnoreCase)
        Dim reFunc1S As New Regex(compQualifEmbedded + bordSStart + po + pbs + pc, RegexOptions.IgnoreCase)

        ' Variants ending in 0 and 1 are the same function for different argument types. Both run
        ' each pass, and whichever pattern fits the argument does the work.
        Dim reFuncStrCnum0 As New Regex(compQualifEmbedded + bordSStart + "(cnum)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrCnum1 As New Regex(compQualifEmbedded + bordSStart + "(cnum)" + ps + po + pbs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrCstr0 As New Regex(compQualifEmbedded + bordSStart + "(cstr)" + ps + po + pds + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrCstr1 As New Regex(compQualifEmbedded + bordSStart + "(cstr)" + ps + po + pbs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrCbool0 As New Regex(compQualifEmbedded + bordSStart + "(cbool)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrCbool1 As New Regex(compQualifEmbedded + bordSStart + "(cbool)" + ps + po + pds + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrAsc As New Regex(compQualifEmbedded + bordSStart + "(asc)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrChr As New Regex(compQualifEmbedded + bordSStart + "(chr)" + ps + po + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrEndswith As New Regex(compQualifEmbedded + bordSStart + "(endswith)" + ps + po + p3Qs + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrFormat As New Regex(compQualifEmbedded + bordSStart + "(format)" + ps + po + p3Qs + "," + p3Qs + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrGetDatetime As New Regex(compQualifEmbedded + bordSStart + "(getdatetime)" + ps + po + "(?:" + p3Qs + ")?" + pc, RegexOptions.IgnoreCase)
        ' Three iif patterns, for string, numeric and boolean branches. The shape of the branch
        ' arguments decides which one matches.
        Dim reFuncStrIif As New Regex(compQualifEmbedded + bordSStart + "(iif)" + ps + po + pbs + "," + p3Qs + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrIifN As New Regex(compQualifEmbedded + bordSStart + "(iif)" + ps + po + pbs + "," + pds + "," + pds + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrIifS As New Regex(compQualifEmbedded + bordSStart + "(iif)" + ps + po + pbs + "," + pbs + "," + pbs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrIndexof As New Regex(compQualifEmbedded + bordSStart + "(indexof)" + ps + po + p3Qs + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrInsert As New Regex(compQualifEmbedded + bordSStart + "(insert)" + ps + po + p3Qs + "," + pis + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrIsDate As New Regex(compQualifEmbedded + bordSStart + "(isdate)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrIsNumeric As New Regex(compQualifEmbedded + bordSStart + "(isnumeric)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrLastindexof As New Regex(compQualifEmbedded + bordSStart + "(lastindexof)" + ps + po + p3Qs + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrLength As New Regex(compQualifEmbedded + bordSStart + "(length)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrPadleft As New Regex(compQualifEmbedded + bordSStart + "(padleft)" + ps + po + p3Qs + "," + pis + "(?:," + p3Qs + ")?" + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrPadright As New Regex(compQualifEmbedded + bordSStart + "(padright)" + ps + po + p3Qs + "," + pis + "(?:," + p3Qs + ")?" + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrRemove As New Regex(compQualifEmbedded + bordSStart + "(remove)" + ps + po + p3Qs + "," + pis + "," + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrReplace As New Regex(compQualifEmbedded + bordSStart + "(replace)" + ps + po + p3Qs + "," + p3Qs + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrStartswith As New regex(compQualifEmbedded + bordSStart + "(startswith)" + ps + po + p3Qs + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrStrdup As New Regex(compQualifEmbedded + bordSStart + "(strdup)" + ps + po + pis + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrStringformat As New Regex(compQualifEmbedded + bordSStart + "(stringformat)" + ps + po + p3Qs + "(?:," + p3Qs + ")*" + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrSubstring As New Regex(compQualifEmbedded + bordSStart + "(substring)" + ps + po + p3Qs + "," + pis + "(?:," + pis + ")?" + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrTolower As New Regex(compQualifEmbedded + bordSStart + "(tolower)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrToupper As New Regex(compQualifEmbedded + bordSStart + "(toupper)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrTrim As New Regex(compQualifEmbedded + bordSStart + "(trim)" + ps + po + p3Qs + "(?:," + p3Qs + ")?" + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrTrimend As New Regex(compQualifEmbedded + bordSStart + "(trimend)" + ps + po + p3Qs + "(?:," + p3Qs + ")?" + pc, RegexOptions.IgnoreCase)
        Dim reFuncStrTrimstart As New Regex(compQualifEmbedded + bordSStart + "(trimstart)" + ps + po + p3Qs + "(?:," + p3Qs + ")?" + pc, RegexOptions.IgnoreCase)

        Dim reFuncDateAdddays As New Regex(compQualifEmbedded + bordSStart + "(adddays)" + ps + po + p3Qs + "," + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateAddhours As New Regex(compQualifEmbedded + bordSStart + "(addhours)" + ps + po + p3Qs + "," + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateAddmilliseconds As New Regex(compQualifEmbedded + bordSStart + "(addmilliseconds)" + ps + po + p3Qs + "," + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateAddminutes As New Regex(compQualifEmbedded + bordSStart + "(addminutes)" + ps + po + p3Qs + "," + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateAddmonths As New Regex(compQualifEmbedded + bordSStart + "(addmonths)" + ps + po + p3Qs + "," + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateAddseconds As New Regex(compQualifEmbedded + bordSStart + "(addseconds)" + ps + po + p3Qs + "," + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateAddyears As New Regex(compQualifEmbedded + bordSStart + "(addyears)" + ps + po + p3Qs + "," + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateDateadd As New Regex(compQualifEmbedded + bordSStart + "(dateadd)" + ps + po + p3Qs + "," + pis + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateDatediff As New Regex(compQualifEmbedded + bordSStart + "(datediff)" + ps + po + p3Qs + "," + p3Qs + "," + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateDayofweek As New Regex(compQualifEmbedded + bordSStart + "(dayofweek)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateDayofyear As New Regex(compQualifEmbedded + bordSStart + "(dayofyear)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateDaysinmonth As New Regex(compQualifEmbedded + bordSStart + "(daysinmonth)" + ps + po + pis + "," + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateIsleapyear As New Regex(compQualifEmbedded + bordSStart + "(isleapyear)" + ps + po + pis + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateTolongdatestring As New Regex(compQualifEmbedded + bordSStart + "(tolongdatestring)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)
        Dim reFuncDateTolongtimestring As New Regex(compQualifEmbedded + bordSStart + "(tolongtimestring)" + ps + po + p3Qs + pc, RegexOptions.IgnoreCase)

        ' Numeric comparisons. Both sides must already be plain numbers.
        Dim reOperatMaths As New Regex(compQualifEmbedded + pds + "(\=|\<\>|\>|\>\=|\<|\<\=)" + pds, RegexOptions.IgnoreCase)
        Dim reOperatStrings As New Regex(compQualifEmbedded + p3Qs + "(\+|\&|\=|\<\>|\>|\>\=|\<|\<\=)" + p3Qs, RegexOptions.IgnoreCase)
        Dim reFuncStrNot As New Regex(compQualifEmbedded + bordSStart + "(not)" + pbs, RegexOptions.IgnoreCase)
        Dim reFuncStrAnd As New Regex(compQualifEmbedded + pbs + "(and)" + pbs, RegexOptions.IgnoreCase)
        Dim reFuncStrOr As New Regex(compQualifEmbedded + pbs + "(or)" + pbs, RegexOptions.IgnoreCase)

        ' The final result must be exactly one boolean word, one number or one quoted string.
        Dim reChkRestoValidoB As New Regex("^" + pbs + "$", RegexOptions.IgnoreCase)
        Dim reChkRestoValidoN As New Regex("^" + pds + "$", RegexOptions.IgnoreCase)
        Dim reChkRestoValidoS As New Regex("^" + p3Qs + "$", RegexOptions.IgnoreCase)

        'raddoppio di tutti gli eventuali qualificatori inclusi nel codice stringa
        expr = reDoubleQualifier.Replace(expr, qualifOut)

        'rimozione cifre non significative
        expr = reRemoveNoSgnfDigits.Replace(expr, "$1$2")
        'sostituzione delle costanti
        expr = reConstants.Replace(expr, AddressOf DoConstants)

        'rimozione parentesi aperte e chiuse ad una funzione senza argomenti
        'ATTENZIONE: va fatta per prima per valutare correttamente le funzioni senza argomenti
        expr = reMathNoPar.Replace(expr, AddressOf DoFunc0)
        ' Risolve gli operatori, formule e funzioni fino a che nessuna
        ' funzione rimane da risolvere
        Dim exprOLD = ""
        ' Repeats whole passes until a pass changes nothing. For example, sqrt(abs(-16)) becomes
        ' sqrt( 16 ) in the first pass and  4  in the second. Text that cannot be reduced stops
        ' changing, so the loop ends and the checks below reject it.
        Do Until expr = exprOLD

            'FUNZIONI STRINGA
            'Functions to calculate String values
            exprOLD = expr
            'argomento String
            expr = reFuncStrCnum0.Replace(expr, AddressOf DoStrFunc)
            'argomento booleano
            expr = reFuncStrCnum1.Replace(expr, AddressOf DoStrFunc)
            'argomento numerico Decimal
            expr = reFuncStrCstr0.Replace(expr, AddressOf DoStrFunc)
            'argomento booleano
            expr = reFuncStrCstr1.Replace(expr, AddressOf DoStrFunc)
            'argomento String
            expr = reFuncStrCbool0.Replace(expr, AddressOf DoStrFunc)
            'argomento numerico Decimal
            expr = reFuncStrCbool1.Replace(expr, AddressOf DoStrFunc)
            'argomento String
            expr = reFuncStrAsc.Replace(expr, AddressOf DoStrFunc)
            'argomento numerico Integer
            expr = reFuncStrChr.Replace(expr, AddressOf DoStrFunc)
            'due argomenti String
            expr = reFuncStrEndswith.Replace(expr, AddressOf DoStrFunc)
            'tre argomenti String
            expr = reFuncStrFormat.Replace(expr, AddressOf DoStrFunc)
            'argomento String o nullo
            expr = reFuncStrGetDatetime.Replace(expr, AddressOf DoStrFunc)
            'argomento booleano e due argomenti String
            expr = reFuncStrIif.Replace(expr, AddressOf DoStrFunc)
            'argomento booleano e due argomenti numerici
            expr = reFuncStrIifN.Replace(expr, AddressOf DoStrFunc)
            'tre argomenti booleani
            expr = reFuncStrIifS.Replace(expr, AddressOf DoStrFunc)
            'due argomenti String
            expr = reFuncStrIndexof.Replace(expr, AddressOf DoStrFunc)
            'due argomenti String ed uno Integer
            expr = reFuncStrInsert.Replace(expr, AddressOf DoStrFunc)
            'argomento String
            expr = reFuncStrIsDate.Replace(expr, AddressOf DoStrFunc)
            'argomento String
            expr = reFuncStrIsNumeric.Replace(expr, AddressOf DoStrFunc)
            'due argomenti String
            expr = reFuncStrLastindexof.Replace(expr, AddressOf DoStrFunc)
            'argomento String che restituisce un Integer
            expr = reFuncStrLength.Replace(expr, AddressOf DoStrFunc)
            'argomento String, un Integer e un String facoltativo
            expr = reFuncStrPadleft.Replace(expr, AddressOf DoStrFunc)
            'argomento String, un Integer e un String facoltativo
            expr = reFuncStrPadright.Replace(expr, AddressOf DoStrFunc)
            'un argomento String e due Integer
            expr = reFuncStrRemove.Replace(expr, AddressOf DoStrFunc)
            'tre argomenti String
            expr = reFuncStrReplace.Replace(expr, AddressOf DoStrFunc)
            'due argomenti String
            expr = reFuncStrStartswith.Replace(expr, AddressOf DoStrFunc)
            'ripetizione di una stringa per un numero di volte
            expr = reFuncStrStrdup.Replace(expr, AddressOf DoStrFunc)
            'una stringa formato ed un numero indefinito di altri argomenti di tipo String
            expr = reFuncStrStringformat.Replace(expr, AddressOf DoStrFunc)
            'sottostringa, una stringa e ne restituisce un segmento definito da uno o due interi
            expr = reFuncStrSubstring.Replace(expr, AddressOf DoStrFunc)
            'in minuscolo, restituisce una String
            expr = reFuncStrTolower.Replace(expr, AddressOf DoStrFunc)
            'in maiuscolo, restituisce una String
            expr = reFuncStrToupper.Replace(expr, AddressOf DoStrFunc)
            'un argomento di tipo stringa e restituisce un altra STRING
            expr = reFuncStrTrim.Replace(expr, AddressOf DoStrFunc)
            'un argomento di tipo stringa e restituisce un altra STRING
            expr = reFuncStrTrimend.Replace(expr, AddressOf DoStrFunc)
            'un argomento di tipo stringa e restituisce un altra STRING
            expr = reFuncStrTrimstart.Replace(expr, AddressOf DoStrFunc)


            'FUNZIONI DATA
            'Functions to calculate DateTime values
            ' due argomenti di cui uno DateTime ed uno numerico, ne restituisce uno DateTime
            expr = reFuncDateAdddays.Replace(expr, AddressOf DoStrFunc)
            ' due argomenti di cui uno DateTime ed uno numerico, ne restituisce uno DateTime
            expr = reFuncDateAddhours.Replace(expr, AddressOf DoStrFunc)
            ' due argomenti di cui uno DateTime ed uno numerico, ne restituisce uno DateTime
            expr = reFuncDateAddmilliseconds.Replace(expr, AddressOf DoStrFunc)
            ' due argomenti di cui uno DateTime ed uno numerico, ne restituisce uno DateTime
            expr = reFuncDateAddminutes.Replace(expr, AddressOf DoStrFunc)
            ' due argomenti di cui uno DateTime ed uno numerico, ne restituisce uno DateTime
            expr = reFuncDateAddmonths.Replace(expr, AddressOf DoStrFunc)
            ' due argomenti di cui uno DateTime ed uno numerico, ne restituisce uno DateTime
            expr = reFuncDateAddseconds.Replace(expr, AddressOf DoStrFunc)
            ' due argomenti di cui uno DateTime ed uno numerico, ne restituisce uno DateTime
            expr = reFuncDateAddyears.Replace(expr, AddressOf DoStrFunc)
            ' tre argomenti di cui due String, restituisce un valore DateTime
            expr = reFuncDateDateadd.Replace(expr, AddressOf DoStrFunc)
            ' tre argomenti String, restituisce la differenza tra due date
            expr = reFuncDateDatediff.Replace(expr, AddressOf DoStrFunc)
            ' argomento DateTime da String, restituisce un valore stringa del nome giorno
            expr = reFuncDateDayofweek.Replace(expr, AddressOf DoStrFunc)
            ' argomento DateTime da String, restituisce un valore Integer del giorno dell'anno
            expr = reFuncDateDayofyear.Replace(expr, AddressOf DoStrFunc)
            'due argomenti numerici Integer
            expr = reFuncDateDaysinmonth.Replace(expr, AddressOf DoStrFunc)
            'argomento numerico Integer
            expr = reFuncDateIsleapyear.Replace(expr, AddressOf DoStrFunc)
            'argomento DateTime da String, restituisce una String
            expr = reFuncDateTolongdatestring.Replace(expr, AddressOf DoStrFunc)
            'argomento DateTime da String, restituisce una String
            expr = reFuncDateTolongtimestring.Replace(expr, AddressOf DoStrFunc)


            'FUNZIONI MATEMATICHE
            ' Functions to calculate Math values For e.g.: 10 + 5 - sqr(2) * 3
            expr = reMathPower.Replace(expr, AddressOf DoMath)
            ' Power runs before multiply/divide, and both run before plus/minus in the same pass,
            ' which gives the usual precedence. For example, 2+3*4 becomes 2+ 12 and then  14 .
            expr = reMathMultiDiv.Replace(expr, AddressOf DoMath) ' moltiplicazione divisione
            expr = reFuncnN.Replace(expr, AddressOf DoFuncN) ' Valore Massimo e Minimo di un Elenco di Reali
            expr = reFunc2N.Replace(expr, AddressOf DoFunc2) ' Arcotangente & Resto Divisione Intera
            ' Runs after the binary operators, so an argument such as sqrt(2*8) is already a bare
            ' number when this pattern looks for one.
            expr = reFunc1N.Replace(expr, AddressOf DoFunc1) 'Funzioni Multiple
            expr = reOpMultiPlus.Replace(expr, "$1")
            ' Turns 5--3 into 5+3 before plus/minus runs in this same pass.
            expr = reOpMultiMinus.Replace(expr, "+")
            expr = reMathPlusMinus.Replace(expr, AddressOf DoMath)

            'rimuove parentesi aperte e chiuse ad un valore/funzione numerica
            expr = reFunc0N.Replace(expr, "$1")

            'rimuove parentesi aperte e chiuse ad un valore booleano
            expr = reFunc1S.Replace(expr, "$1")

            'espressioni in comparazione
            expr = reOperatMaths.Replace(expr, AddressOf DoOperatM)
            ' String operators. "+" and "&" join two quoted literals, and the rest compare them.
            expr = reOperatStrings.Replace(expr, AddressOf DoOperatS)
            'espressioni logiche
            expr = reFuncStrNot.Replace(expr, AddressOf DoNot)
            ' And runs before Or within a pass, so And binds tighter. With the defaults, 1 or 0
            ' and 0 gives 1.
            expr = reFuncStrAnd.Replace(expr, AddressOf DoAndOr)
            expr = reFuncStrOr.Replace(expr, AddressOf DoAndOr)

        Loop
        'controllo validita risultato
        If reChkRestoValidoB.IsMatch(expr) Or _
            reChkRestoValidoN.IsMatch(expr) Then
            ' Trimmed because every callback pads its result with spaces.
            Return expr.Trim
        End If
        If reChkRestoValidoS.IsMatch(expr) Then ' ripristina i qualificatori doppi
            ' Only string results get the marker turned back into a doubled qualifier.
            expr = expr.Replace(qualifOut, qualificatore + qualificatore)
            Return expr.Trim
        End If
        ' Reached for anything not reduced to one value, such as an unknown function or unbalanced
        ' parentheses.
        Throw New Exception("Espressione non valida.")
    End Function
    ''' <summary>
    ''' Numeric constants come back padded so the number patterns pick them up. Character constants
    ''' come back as one-character quoted strings.
    ''' </summary>
    Private Function DoConstants(ByVal m As Match) As String
        Dim s = m.Groups(1).Value.ToLower
        ' Math.PI.ToString uses the current culture. pd only reads the result when that separator
        ' equals separatoreDecimale.
        If s = "pi" Then Return AddSpaces(Math.PI.ToString)
        If s = "e" Then Return AddSpaces(Math.E.ToString)
        If s = "back" Then Return AddQualifier(vbBack)
        If s = "cr" Then Return AddQualifier(vbCr)
        If s = "crlf" Then Return AddQualifier(vbCrLf)
        If s = "escape" Then Return AddQualifier(Chr(27))
        If s = "formfeed" Then Return AddQualifier(vbFormFeed)
        If s = "lf" Then Return AddQualifier(vbLf)
        If s = "newline" Then Return AddQualifier(vbNewLine)
        If s = "nullchar" Then Return AddQualifier(vbNullChar)
        If s = "quote" Then Return AddQualifier(ControlChars.Quote)
        If s = "space" Then Return AddQualifier(" ")
        If s = "tab" Then Return AddQualifier(vbTab)
        If s = "verticaltab" Then Return AddQualifier(vbVerticalTab)
        Return Nothing
    End Function
    ''' <summary>
    ''' Group 1 is the function name and groups 2 to 4 are up to three arguments with their outer
    ''' quotes removed. The way the result is wrapped, padded or quoted, decides which patterns can
    ''' consume it in the next pass.
    ''' </summary>
    Private Function DoStrFunc(ByVal m As Match) As String
        ' Return the value replacing the matched text in the expression
        ' so do the math on this match, pull pieces via m.Groups(#).Value()
        Dim a0 As String = m.Groups(1).Value     'Indicatore della funzione
        ' BetweenQualifier needs at least two characters, so a lone qualifier is not treated as a
        ' string.
        Dim a1isStr As Boolean = BetweenQualifier(m.Groups(2).Value) 'Indicatore se il primo argomento del Match è una stringa
        Dim a1 As String = RemoveQualifier(m.Groups(2).Value) 'Primo argomento del Match
        Dim a2isStr As Boolean = BetweenQualifier(m.Groups(3).Value) 'Indicatore se il secondo argomento del Match è una stringa
        Dim a2 As String = RemoveQualifier(m.Groups(3).Value) 'Secondo argomento del Match
        Dim a3isStr As Boolean = BetweenQualifier(m.Groups(4).Value) 'Indicatore se il terzo argomento del Match è una stringa
        Dim a3 As String = RemoveQualifier(m.Groups(4).Value) 'Terzo argomento del Match

        Select Case a0.ToLower
            'valore numerico
            Case "cnum"
                ' CDbl(True) is -1 in Visual Basic, so a true word yields -1 and a false word
                ' yields 0.
                If a1.ToLower = fTrue.ToLower Or a1.ToLower = fFalse.ToLower Then
                    Return AddSpaces(CStr(CDbl(CBool(a1))))
                Else
                    Return AddSpaces(CStr(CDbl(a1)))
                End If
                'valore stringa
            Case "cstr"
                Return AddQualifier(a1)
                'valore booleano
            Case "cbool"
                Return AddSpaces(IIf(CBool(a1), fTrue, fFalse))
                'valore numerico
            Case "asc"
                ' Code of the first character only. An empty string throws.
                Return AddSpaces(Asc(a1))
                'valore stringa
            Case "chr"
                Return AddQualifier(Chr(a1))
                'due argomenti stringa
            Case "endswith"
                Return AddSpaces(IIf(a1.EndsWith(a2), fTrue, fFalse))
                'tre argomenti stringa
            Case "format"
                ' a1 chooses how a2 is parsed before formatting. Any other kind falls through to
                ' Return Nothing below.
                Select Case a1.ToLower
                    Case "char"
                        Return AddQualifier(Format(a2, a3))
                    Case "date"
                        Return AddQualifier(Format(CDate(a2), a3))
                    Case "numeric"
                        Return AddSpaces(Format(CDec(a2), a3))
                End Select
                'valore stringa da String
            Case "getdatetime"
                Dim result As String
                ' With no mask, Format with an empty format gives the general date and time text.
                If a1 = "" Then
                    result = Format(Now, "")
                Else
                    result = Format(Now, a1)
                    Dim map = New String() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", _
                                            "a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", _
                                            "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z"}
                    ' Every character of the formatted result that is not a letter or digit is
                    ' replaced, in order, by the next mask character that is not one either.
                    ' Separators therefore come from the mask as typed instead of from the
                    ' culture, whatever the length of the names and numbers; those of a standard
                    ' format such as "d", which the mask lacks, stay as the culture gives them.
                    Dim charResult As Char() = result.ToCharArray
                    Dim charMask As Char() = a1.ToCharArray
                    Dim j As Integer = 0
                    For i = 0 To charResult.Length - 1
                        If Not Char.IsLetterOrDigit(charResult(i)) Then
                            Do While j < charMask.Length AndAlso Array.IndexOf(map, CStr(charMask(j)).ToLower) <> -1
                                j += 1
                            Loop
                            If j < charMask.Length Then charResult(i) = charMask(j) : j += 1
                        End If
                    Next
                    result = New String(charResult)
                End If
                Return AddQualifier(result)
                'tre argomenti di cui uno booleano e due qualsiasi ma dello stesso tipo
            Case "iif"
                ' The result takes the type of the second argument: quoted if it was a string,
                ' padded otherwise. CBool must accept the condition text, which holds for the
                ' default "1" and "0".
                If a2isStr Then
                    Return AddQualifier(IIf(CBool(a1), a2, a3).ToString)
                Else
                    Return AddSpaces(IIf(CBool(a1), a2, a3).ToString)
                End If
                'due argomenti stringa
            Case "indexof"
                Return AddSpaces(a1.IndexOf(a2))
                'due argomenti stringa ed uno intero
            Case "insert"
                Return AddQualifier(a1.Insert(a2, a3))
                'argomento stringa
            Case "isdate"
                Return AddSpaces(IIf(IsDate(a1), fTrue, fFalse))
                'argomento stringa
            Case "isnumeric"
                Return AddSpaces(IIf(IsNumeric(a1), fTrue, fFalse))
                'due argomenti stringa
            Case "lastindexof"
                Return AddSpaces(a1.LastIndexOf(a2))
                'argomento stringa che restituisce un integer
            Case "length"
                Return AddSpaces(a1.Length.ToString)
                'a2 integer e a3 string o nullo
            Case "padleft"
                ' a3 is empty when the optional pad argument is absent. Otherwise its string
                ' converts to a Char, taking its first character.
                If a3 = "" Then
                    Return AddQualifier(a1.PadLeft(a2))
                Else
                    Return AddQualifier(a1.PadLeft(a2, a3))
                End If
                'a2 integer e a3 string o nullo
            Case "padright"
                If a3 = "" Then
                    Return AddQualifier(a1.PadRight(a2))
                Else
                    Return AddQualifier(a1.PadRight(a2, a3))
                End If
                'a1 string e a2 a3 integer
            Case "remove"
                Return AddQualifier(a1.Remove(a2, a3))
                'tre argomenti stringa
            Case "replace"
                Return AddQualifier(a1.Replace(a2, a3))
                'due argomenti stringa
            Case "startswith"
                Return AddSpaces(IIf(a1.StartsWith(a2), fTrue, fFalse))
                'un intero ed una stringa
            Case "strdup"
                Dim result = ""
                ' A zero or negative count gives an empty string.
                For y = 1 To CInt(a1)
                    result += a2
                Next
                Return AddQualifier(result)
                'una stringa formato ed un numero variabile di stringhe corrispondenti ai segnaposto della stringa formato
            Case "stringformat"
                Dim stringValues As String()
                stringValues = Nothing
                ' Captures holds every repeated extra argument, while Groups(3).Value holds only
                ' the last one. With no extra arguments the array stays Nothing.
                For y = 0 To m.Groups(3).Captures.Count - 1
                    ReDim Preserve stringValues(y)
                    stringValues(y) = RemoveQualifier(m.Groups(3).Captures(y).Value)
                Next
                Return AddQualifier(String.Format(a1, stringValues))
                'argomento String e uno o due integer
            Case "substring"
                ' With one integer, takes the rest of the string from that index.
                If a3 = "" Then
                    Return AddQualifier(a1.Substring(a2))
                Else
                    Return AddQualifier(a1.Substring(a2, a3))
                End If
                'argomento String
            Case "tolower"
                Return AddQualifier(a1.ToLower)
                'argomento String
            Case "toupper"
                Return AddQualifier(a1.ToUpper)
                'una stringa obbligatoria ed una facoltativa
            Case "trim"
                If a2 = "" Then
                    Return AddQualifier(a1.Trim)
                Else
                    Return AddQualifier(a1.Trim(CChar(a2)))
                End If
            Case "trimend"
                If a2 = "" Then
                    Return AddQualifier(a1.TrimEnd)
                Else
                    Return AddQualifier(a1.TrimEnd(CChar(a2)))
                End If
            Case "trimstart"
                If a2 = "" Then
                    Return AddQualifier(a1.TrimStart)
                Else
                    Return AddQualifier(a1.TrimStart(CChar(a2)))
                End If
            Case "adddays"
                ' Dates go back as text in the current culture, so later CDate calls must parse
                ' that same culture.
                Return AddQualifier(CDate(a1).AddDays(a2).ToString)
            Case "addhours"
                Return AddQualifier(CDate(a1).AddHours(a2).ToString)
            Case "addmilliseconds"
                Return AddQualifier(CDate(a1).AddMilliseconds(a2).ToString)
            Case "addminutes"
                Return AddQualifier(CDate(a1).AddMinutes(a2).ToString)
            Case "addmonths"
                Return AddQualifier(CDate(a1).AddMonths(a2).ToString)
            Case "addseconds"
                Return AddQualifier(CDate(a1).AddSeconds(a2).ToString)
            Case "addyears"
                Return AddQualifier(CDate(a1).AddYears(a2).ToString)
            Case "dateadd"
                ' a1 is the DateAdd interval string, a2 the amount and a3 the date.
                Return AddQualifier(DateAdd(a1, CDbl(a2), CDate(a3)))
            Case "datediff"
                Return AddSpaces(DateDiff(a1, CDate(a2), CDate(a3)))
                'argomento stringa che restituisce un DayOfWeek
            Case "dayofweek"
                ' Gives the DayOfWeek enum name, such as "Monday", whatever the culture.
                Return AddQualifier(CDate(a1).DayOfWeek.ToString)
                'argomento stringa che restituisce un integer
            Case "dayofyear"
                Return AddSpaces(CDate(a1).DayOfYear.ToString)
                'argomenti numerici due integer
            Case "daysinmonth"
                ' a1 is the year and a2 is the month.
                Return AddSpaces(DateTime.DaysInMonth(a1, a2).ToString)
                'argomento numerico Integer
            Case "isleapyear"
                Return AddSpaces(IIf(DateTime.IsLeapYear(a1), fTrue, fFalse))
                'argomento String
            Case "tolongdatestring"
                Return AddQualifier(CDate(a1).ToLongDateString)
                'argomento String
            Case "tolongtimestring"
                Return AddQualifier(CDate(a1).ToLongTimeString)
        End Select
        ' Reached when the function name has no case, or when format gets an unknown kind.
        Return Nothing
    End Function
    Private Function DoFunc0(ByVal m As Match) As String
        Dim a As String = m.Groups(1).Value.ToLower
        If a = "rnd" Then
            ' Rnd returns a Single from 0 up to but not including 1.
            Return AddSpaces(Rnd().ToString)
        End If
        Return Nothing
    End Function
    Private Function DoFunc1(ByVal m As Match) As String
        ' Group 2 is the single numeric argument. CDbl reads it with the current culture.
        Dim a As Double = CDbl(m.Groups(2).Value)
        Select Case m.Groups(1).Value.ToLower()
            Case "exp"
                Return AddSpaces(Math.Exp(a).ToString())
            Case "log"
                Return AddSpaces(Math.Log(a).ToString())
            Case "log10"
                Return AddSpaces(Math.Log10(a).ToString())
            Case "round"
                ' Math.Round defaults to rounding half to even, so round(2,5) gives 2 and
                ' round(3,5) gives 4.
                Return AddSpaces(Math.Round(a).ToString())
            Case "abs"
                Return AddSpaces(Math.Abs(a).ToString())
            Case "sign"
                Return AddSpaces(Math.Sign(a).ToString())
            Case "ceiling"
                Return AddSpaces(Math.Ceiling(a).ToString())
            Case "floor"
                Return AddSpaces(Math.Floor(a).ToString())
            Case "sqr", "sqrt"
                Return AddSpaces(Math.Sqrt(a).ToString())
            Case "sin"
                Return AddSpaces(Math.Sin(a).ToString())
            Case "cos"
                Return AddSpaces(Math.Cos(a).ToString())
            Case "tan"
                Return AddSpaces(Math.Tan(a).ToString())
            Case "asin"
                Return AddSpaces(Math.Asin(a).ToString())
            Case "acos"
                Return AddSpaces(Math.Acos(a).ToString())
            Case "atan"
                Return AddSpaces(Math.Atan(a).ToString())
        End Select
        Return Nothing
    End Function
    Private Function DoFunc2(ByVal m As Match) As String
        Select Case m.Groups(1).Value.ToLower
            Case "atan2"
                Dim a As Double = CDbl(m.Groups(2).Value)
                Dim b As Double = CDbl(m.Groups(3).Value)
                Return AddSpaces(Math.Atan2(a, b).ToString())
            Case "divrem"
                ' Returns the remainder, not the quotient. For example, divrem(17,5) gives 2.
                ' A zero divisor throws DivideByZeroException.
                Dim a As Long = CLng(m.Groups(2).Value)
                Dim b As Long = CLng(m.Groups(3).Value)
                Dim remainder As Long
                Math.DivRem(a, b, remainder)
                Return AddSpaces(remainder.ToString())
        End Select
        Return Nothing
    End Function
    ''' <summary>
    ''' Group 2 holds the first value and the captures of group 3 hold the rest. After an ascending
    ''' sort, min takes the first and max takes the last, so max(3,9,4) gives 9.
    ''' </summary>
    Private Function DoFuncN(ByVal m As Match) As String
        Dim args As New ArrayList
        args.Add(CDbl(m.Groups(2).Value))
        For y = 0 To m.Groups(3).Captures.Count - 1
            args.Add(CDbl(m.Groups(3).Captures(y).Value))
        Next
        Select Case m.Groups(1).Value.ToLower
            Case "min"
                args.Sort()
                Return AddSpaces(args(0).ToString())
            Case "max"
                args.Sort()
                Return AddSpaces(args(args.Count - 1).ToString())
        End Select
        Return Nothing
    End Function
    ''' <summary>
    ''' Dividing doubles by zero gives Infinity or NaN instead of throwing. That text never matches
    ''' pd, so evaluation ends at the invalid-expression exception.
    ''' </summary>
    Private Function DoMath(ByVal m As Match) As String
        Dim a As Double = CDbl(m.Groups(1).Value)
        Dim b As Double = CDbl(m.Groups(3).Value)
        Select Case m.Groups(2).Value
            Case "^"
                Return AddSpaces(Math.Pow(a, b).ToString())
            Case "/"
                Return AddSpaces((a / b).ToString())
            Case "*"
                Return AddSpaces((a * b).ToString())
            Case "+"
                Return AddSpaces((a + b).ToString())
            Case "-"
                Return AddSpaces((a - b).ToString())
        End Select
        Return Nothing
    End Function
    ''' <summary>
    ''' Both sides are compared as Double, and the result is the fTrue or fFalse word.
    ''' </summary>
    Private Function DoOperatM(ByVal m As Match) As String
        Dim a As Double = CDbl(m.Groups(1).Value)
        Dim b As Double = CDbl(m.Groups(3).Value)
        Select Case m.Groups(2).Value.ToLower
            Case "="
                Return AddSpaces(IIf(a = b, fTrue, fFalse))
            Case "<>"
                Return AddSpaces(IIf(a <> b, fTrue, fFalse))
            Case ">"
                Return AddSpaces(IIf(a > b, fTrue, fFalse))
            Case ">="
                Return AddSpaces(IIf(a >= b, fTrue, fFalse))
            Case "<"
                Return AddSpaces(IIf(a < b, fTrue, fFalse))
            Case "<="
                Return AddSpaces(IIf(a <= b, fTrue, fFalse))
        End Select
        Return Nothing
    End Function
    ''' <summary>
    ''' Both operands have their quotes removed first. A concatenation is quoted again and then
    ''' padded.
    ''' </summary>
    Private Function DoOperatS(ByVal m As Match) As String
        Dim a As String = RemoveQualifier(m.Groups(1).Value)
        Dim b As String = RemoveQualifier(m.Groups(3).Value)
        Select Case m.Groups(2).Value.ToLower
            Case "+", "&"
                Return AddSpaces(AddQualifier(a + b))
            Case "="
                Return AddSpaces(IIf(a = b, fTrue, fFalse))
            Case "<>"
                Return AddSpaces(IIf(a <> b, fTrue, fFalse))
            Case ">"
                Return AddSpaces(IIf(a > b, fTrue, fFalse))
            Case ">="
                Return AddSpaces(IIf(a >= b, fTrue, fFalse))
            Case "<"
                Return AddSpaces(IIf(a < b, fTrue, fFalse))
            Case "<="
                Return AddSpaces(IIf(a <= b, fTrue, fFalse))
        End Select
        Return Nothing
    End Function
    Private Function DoNot(ByVal m As Match) As String
        ' Only the fTrue word, ignoring case, counts as true. Any other text counts as false.
        Dim a As Boolean = IIf(RemoveQualifier(m.Groups(2).Value).ToLower = fTrue.ToLower, True, False)
        Return AddSpaces(IIf(Not a, fTrue, fFalse))
    End Function
    Private Function DoAndOr(ByVal m As Match) As String
        Dim a As Boolean = IIf(RemoveQualifier(m.Groups(1).Value).ToLower = fTrue.ToLower, True, False)
        Dim b As Boolean = IIf(RemoveQualifier(m.Groups(3).Value).ToLower = fTrue.ToLower, True, False)
        Select Case m.Groups(2).Value.ToLower
            Case "and"
                Return AddSpaces(IIf(a And b, fTrue, fFalse))
            Case "or"
                Return AddSpaces(IIf(a Or b, fTrue, fFalse))
        End Select
        Return Nothing
    End Function
    ''' <summary>
    ''' Padding keeps a replaced value apart from its neighbours, so border and whitespace patterns
    ''' still apply. For example, 2*3 becomes  6 .
    ''' </summary>
    Private Function AddSpaces(ByVal expr As String) As String
        Return " " + expr + " "
    End Function
    Public Function AddQualifier(ByVal expr As String, Optional ByVal qualificatore As String = "'") As String
        Return qualificatore + expr + qualificatore
    End Function
    Public Function RemoveQualifier(ByVal expr As String, Optional ByVal qualificatore As String = "'") As String
        If BetweenQualifier(expr, qualificatore) Then
            ' Drops the first and last characters. '' becomes an empty string.
            expr = expr.Remove(0, 1)
            expr = expr.Remove(expr.Length - 1, 1)
        End If
        Return expr
    End Function
    Public Function BetweenQualifier(ByVal expr As String, Optional ByVal qualificatore As String = "'") As Boolean
        Return expr.Length > 1 AndAlso (expr.Substring(0, 1) = qualificatore And expr.Substring(expr.Length - 1, 1) = qualificatore)
    End Function
    Public Sub VisualizzaForm(ByVal formToLoad As FormPlus, _
                              Optional ByVal ownedForm As FormPlus = Nothing, _
                              Optional ByVal mdiParentForm As FormPlus = Nothing, _
                              Optional ByVal closeSameForm As Boolean = True)
        'chiusura finestra precedente
        If closeSameForm Then
            ' Every open form must be a FormPlus for this cast to succeed. Exit For follows Close,
            ' so enumeration stops once OpenForms has changed.
            For Each f As FormPlus In Application.OpenForms
                ' Matches by Name, not by instance, so a new instance replaces an open one with
                ' the same Name.
                If f.Name = formToLoad.Name Then
                    f.Close()
                    Exit For
                End If
            Next
        End If
        'assegnamento elemento padre e mdi
        If Not IsNothing(ownedForm) Then ownedForm.AddOwnedForm(formToLoad)
        ' WinForms requires mdiParentForm to be an MDI container.
        If Not IsNothing(mdiParentForm) Then formToLoad.MdiParent = mdiParentForm
        'visualizzazione
        formToLoad.Show()
    End Sub
End Module
End Namespace
