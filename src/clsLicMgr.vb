Imports System.IO

Public Class clsLicMgr
    ''' <summary>
    ''' Decryptor that verifyFile passes the encrypted license fields through.
    ''' </summary>
    Dim clsrij As New RijnDaelEncrypter.HashCaller

    Const gblUnl As String = "*** UNLICENSED COPY ***" & "    " & _
                                    "Please license at http://www.licensing-site.example "

    Const gblEval As String = "*** EVALUATION COPY ***" & "    " & _
                                   "Please license at http://www.licensing-site.example "


    Dim chrDelim As String = "|"

    '-----------------------------------------------------------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------------------------------------------

    Friend Sub verifyFile(ByVal tmpPath As String, ByRef res As String, ByRef LicString As String)
        ' Reads the license file at tmpPath, returns its whole text through LicString and the
        ' verdict from verifyInfo through res; the file is expected to hold six pipe-separated
        ' sections in the order encrypted field, version, info, company name, misc, encrypted URL.
        Dim tmpZip As String
        Dim tmpCompanyname As String
        Dim tmpversion As String
        Dim tmpMisc1 As String
        Dim tmpMisc2 As String
        Dim tmpUrl As String
        Dim tmpDecInfo As String

        Dim LicInfo As String
        Dim LicArray() As String

        Dim srOut As New System.IO.StreamReader(tmpPath)
        Dim strIn As String = srOut.ReadToEnd()
        srOut.Close()

        ' Sections come back joined by commas, e.g. "a|b" gives "a,b,,,,,", so missing sections
        ' become empty fields, while a comma inside any section shifts every later field.
        Dim strtest = ParseDelimitedString(strIn, 6, "|")

        LicString = strIn

        LicArray = Split(strtest, ",")
        tmpZip = clsrij.strDecrypt(LicArray(0).ToString)
        tmpversion = LicArray(1).ToString
        LicInfo = LicArray(2).ToString

        tmpCompanyname = LicArray(3).ToString
        tmpMisc1 = LicArray(4).ToString
        tmpUrl = clsrij.strDecrypt(LicArray(5).ToString)

        tmpMisc2 = clsrij.strDecrypt(tmpversion)
        tmpDecInfo = clsrij.strDecrypt(LicInfo)

        ' Arguments bind by position, so the decrypted first field arrives as verifyInfo's
        ' tmpVersion and the undecrypted version field as tmpzip.
        Dim resverify As String = verifyInfo(tmpversion, LicInfo, tmpZip, tmpCompanyname, tmpMisc1, tmpUrl)
        res = resverify

    End Sub


    '-----------------------------------------------------------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------------------------------------------------
    Public Function ParseDelimitedString(ByVal strToParse As String, _
                                    ByVal NumberOfSections As Integer, _
                                    ByVal chrDelim As String) As String

        'This code will break any string into the number of delimited 
        'parts you specify.


        Dim intx As Integer, inty As Integer, intz As Integer
        Dim strTempToParse As String, strTempParsedSection As String, _
          intNumCount As Integer

        strTempToParse = strToParse & chrDelim

        intx = 1
        inty = Len(Trim$(strTempToParse))
        intz = 0
        strTempParsedSection = ""
        intNumCount = 0
        ' Indexes run 0 to NumberOfSections; more sections than that raise
        ' IndexOutOfRangeException below, and unused slots join as empty text.
        Dim strarray(NumberOfSections) As String

        Do While intx <= inty
            strTempParsedSection = strTempParsedSection & Mid$(strTempToParse, intx, 1)
            If Mid$(strTempToParse, intx, 1) = chrDelim Then
                intz = intx
                ' The delimiter was appended before this test, so the stored section drops its
                ' last character; "a||b" keeps an empty middle section.
                strarray(intNumCount) = Mid$(strTempParsedSection, 1, Len(strTempParsedSection) - 1)
                strTempParsedSection = ""
                intNumCount = intNumCount + 1
            End If
            intx = intx + 1
        Loop
        Dim result As String = Join(strarray, ",")
        Return result


    End Function
    Public Function verifyInfo(ByVal tmpzip As String, ByVal tmpCompayname _
                                               As String, ByVal tmpVersion As String, ByVal tmpMisc1 As String, ByVal tmpMisc2 As String, ByVal tmpURL As String) As String
        ' Version, company name and URL must all equal the settings values, ignoring case and
        ' surrounding spaces, for the result to become Licensed To plus the store name.
        Dim tmpstore As String
        Dim tmpstoreurl As String
        Dim tmpver As String
        Dim res As String = gblUnl
        Dim clsc As New clsCommon
        Dim tmphe As String
        tmphe = Replace(tmpZip, "-", "")
        ' These lookups sit outside the Try, so their failures propagate instead of yielding the
        ' upgrade message.
        tmpstore = clsc.GetSettings("Common.StoreName")
        tmpstoreurl = clsc.GetSettings("Common.StoreURL")
        tmpver = "QuaneRex Import " & clsc.GetSettings("Common.CurrentVersion")


        tmpURL = Replace(tmpURL, "http://", "")
        tmpURL = Replace(tmpURL, "/", "")

        tmpstoreurl = Replace(tmpstoreurl, "http://", "")
        tmpstoreurl = Replace(tmpstoreurl, "/", "")



        Try
            If LCase(tmpVersion).Trim = LCase(tmpver).Trim Then


                If LCase(tmpCompayname).Trim = LCase(tmpstore).Trim Then

                    If LCase(tmpstoreurl).Trim = LCase(tmpURL).Trim Then
                        If tmpMisc1 = tmpMisc1 Then
                            If tmpMisc2 = tmpMisc2 Then

                                res = "Licensed To " & tmpstore


                            End If
                        End If
                    End If

                End If

            End If

        Catch ex As Exception
            res = "The license currently being used is for " & tmpver & ".  Please upgrade this license at http://www.licensing-site.example"
        End Try
        Return res
    End Function
End Class
