Imports System.Text
Imports System.Management
''' <summary>
''' Licenses the program to one machine by reading the C: volume serial through WMI and checking a
''' 34-character key against it. The key's first 32 characters must equal the upper-case MD5 hex of
''' the serial, a fixed salt and the key's last two characters. DoActivation shows the serial in an
''' input box and passes the typed key to CheckIncomkey, which on a match stores the key plus start
''' and expiry times with SaveSetting. checkinfo later reads those settings back, repeats the same
''' hash check and compares the stored expiry with the current time, setting Mod_Serial.Publish and
''' Main.Timer2.Enabled from the outcome. Other members read processor, board and adapter
''' identifiers, build random hex strings and run Rijndael-256 with the key and IV set by the
''' constructor.
''' </summary>
Public Class clsComputerInfo

    ''' <summary>
    ''' Turned into the cipher key with ASCII encoding, so 32 characters give the 32 bytes that
    ''' KeySize 256 needs.
    ''' </summary>
    Private sKy As String 'Mysecretkey
    ''' <summary>
    ''' Turned into bytes the same way, and BlockSize 256 needs exactly 32 of them.
    ''' </summary>
    Private sIV As String 'Myintializationvector
    ''' <summary>
    ''' Create an instance of computerinfo class
    ''' </summary>
    Public Sub New()
        'Set the class secret key and intialization vector
        'Key and Iv for Rijndael encryption
        sKy = "YOUR-32-CHARACTER-ENCRYPTION-KEY"
        sIV = "YOUR-32-CHARACTER-INIT-VECTOR-IV"
    End Sub
    ''' <summary>
    ''' GetHardware_id
    ''' </summary>
    Public Function Get_Hardware_ID() As String
        ' The hardware ID is the C: volume serial alone, the same value the activation hash is
        ' built from.
        Return GetVolumeSerial("C")
    End Function
    ''' <summary>
    ''' Do activation
    ''' </summary>
    Public Function DoActivation() As Boolean
        Dim msg As String = "Copy this key in the text box" + vbLf + "Send it to Seltatro Sysmtems company and enter" + vbLf + "the new key you will get."
        Dim label As String = "Software Activation"
        ' The serial is prefilled so the user can copy it out, and the issued key must be built
        ' from this same serial.
        Dim default_value As String = GetVolumeSerial("C")

        ' Cancel returns an empty string, which fails the length test in CheckIncomkey and takes
        ' the error branch.
        Dim k = CStr(InputBox(msg, label, default_value))

        ' A failed key turns off both Publish and Timer2, so a previous activated state does not
        ' carry over.
        If CheckIncomkey(k) = True Then
            Mod_Serial.Publish = True
            Main.Timer2.Enabled = True
            MessageBox.Show("Activation Successfully")
            Return True
        Else
            Mod_Serial.Publish = False
            Main.Timer2.Enabled = False
            MessageBox.Show("Error on activation: ", "Activation error ")
            Return False
        End If
    End Function


    ''' <summary>
    ''' The key is 32 hash characters followed by two digits giving months of validity. For example,
    ''' a key ending "12" is checked against UCase(MD5(serial + salt + "12")) and, if it matches,
    ''' expires 12 months from now.
    ''' </summary>
    Public Function CheckIncomkey(ByRef key As String) As Boolean
        Dim hID As String = GetVolumeSerial("C")

        Try

            Dim Lickey As String

            'Retrieve Last two character from string as Splice is only allowed at the end of srtinf in Vb
            If key.Length = 34 Then
                Lickey = key.Substring(0, 32)
            Else
                ' Any other length, including an empty string, is rejected before any setting is
                ' written.
                Return False
            End If

            ' The last two characters are both part of the hashed input and the month count, so
            ' changing them breaks the hash match.
            Dim Splice As String = key.Substring(key.Length - 2, 2)
            ' getMD5Hash returns lower-case hex and the comparison is case-sensitive, so the
            ' issued key must use upper-case letters.
            Dim calexsplice As String = UCase(getMD5Hash(hID + "YOUR_LICENSE_SALT" + Splice))
            If Lickey = calexsplice Then
                ' A suffix that is not numeric makes CInt throw, and the Catch then returns False
                ' without saving anything.
                Dim sp As Integer = CInt(Splice)
                ' The whole 34-character key is kept so checkinfo can verify it again at startup.
                SaveSetting("BelviLia", "StartUp", "A", key)
                Dim startupinfo As Integer = Mod_Serial.TimeToUnix(Date.Now)
                Dim expirefinfo As Integer = Mod_Serial.TimeToUnix(Date.Now.AddMonths(sp))
                ' Both times are stored as Unix seconds minus the same constant, which checkinfo
                ' adds back before converting, so the two places must change together.
                SaveSetting("BelviLia", "StartUp", "B", CStr(startupinfo - 1630000000))
                SaveSetting("BelviLia", "StartUp", "C", CStr(expirefinfo - 1630000000))
                Return True
            End If


            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function
    Public Function checkinfo() As Boolean
        Dim incomingSerial As String = GetSetting("BelviLia", "StartUp", "A", "--")
        ' This conversion runs before the Try, so a non-numeric stored value throws to the caller.
        ' A missing value defaults to 0, which becomes the constant itself.
        Dim expiretime As Date = Mod_Serial.UnixToTime(CStr(CInt(GetSetting("BelviLia", "StartUp", "C", CStr(0))) + 1630000000))
        ' The serial is read again so that stored settings copied to a machine with another C:
        ' serial fail the hash check.
        Dim hID As String = GetVolumeSerial("C")
        Try
            Dim Lickey As String

            If incomingSerial.Length = 34 Then
                Lickey = incomingSerial.Substring(0, 32)
            Else
                ' On this path only Timer2 is switched off, and Publish keeps its current value.
                Main.Timer2.Enabled = False
                Return False
            End If
            Dim Splice As String = incomingSerial.Substring(incomingSerial.Length - 2, 2)
            Dim calexsplice As String = UCase(getMD5Hash(hID + "YOUR_LICENSE_SALT" + Splice))
            If Lickey = calexsplice Then
                ' An expired key clears all three settings back to their defaults before prompting
                ' for a new key.
                If Date.Now() > expiretime Then
                    Mod_Serial.Publish = False
                    Main.Timer2.Enabled = False
                    SaveSetting("BelviLia", "StartUp", "A", "--")
                    SaveSetting("BelviLia", "StartUp", "B", CStr(0))
                    SaveSetting("BelviLia", "StartUp", "C", CStr(0))

                    ' DoActivation calls CheckIncomkey, which writes new settings if the newly
                    ' entered key matches.
                    DoActivation()
                Else
                    Mod_Serial.Publish = True
                    Main.Timer2.Enabled = True
                    Return True
                End If
            Else
                Mod_Serial.Publish = False
                Main.Timer2.Enabled = False
                Return False
            End If

        Catch ex As Exception
            Main.Timer2.Enabled = False
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The loop keeps the value of the last instance returned, or an empty string if there are
    ''' none. A null property makes ToString throw.
    ''' </summary>
    Friend Function GetProcessorId() As String
        Dim result As String = String.Empty
        Dim do_this As New SelectQuery("Win32_processor")
        Dim search As New ManagementObjectSearcher(do_this)
        Dim info As ManagementObject

        For Each info In search.Get()
            result = info("processorId").ToString()
        Next

        Return result
    End Function
    ''' <summary>
    ''' Takes the MacAddress of the first IP-enabled adapter and removes its colons, returning an
    ''' empty string if no adapter qualifies.
    ''' </summary>
    Friend Function GetMACAddress() As String
        Dim mc As ManagementClass = New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim moc As ManagementObjectCollection = mc.GetInstances()
        Dim MacAddress As String = String.Empty

        For Each mo As ManagementObject In moc
            If (MacAddress.Equals(String.Empty)) Then
                If (CBool(mo("IPEnabled"))) Then MacAddress = mo("MacAddress").ToString()
                mo.Dispose()
            End If
            ' Runs on every pass, but it only changes the value once, after the first address has
            ' been found.
            MacAddress = MacAddress.Replace(":", String.Empty)
        Next
        Return MacAddress
    End Function
    ''' <summary>
    ''' The drive letter goes into a WMI object path such as win32_logicaldisk.deviceid="C:", and
    ''' Get loads that instance or throws if there is no such disk.
    ''' </summary>
    Public Function GetVolumeSerial(Optional ByVal strDriveLetter As String = "C") As String
        Dim disk As System.Management.ManagementObject = _
            New System.Management.ManagementObject( _
            String.Format("win32_logicaldisk.deviceid=""{0}:""", strDriveLetter))
        disk.Get()

        Return disk("VolumeSerialNumber").ToString()
    End Function
    ''' <summary>
    ''' As in GetProcessorId, the last board instance wins and an empty string means no instance.
    ''' </summary>
    Friend Function GetMotherBoardID() As String
        Dim result As String = String.Empty
        Dim do_this As New SelectQuery("Win32_BaseBoard")
        Dim search As New ManagementObjectSearcher(do_this)
        Dim info As ManagementObject

        For Each info In search.Get()
            result = info("SerialNumber").ToString()
        Next

        Return result
    End Function
    Friend Function get_rundom() As String
        Dim md5result As String = Nothing
        Dim ob As New System.Security.Cryptography.RNGCryptoServiceProvider
        ' In VB, bytes(16) declares 17 elements, so the result is 34 upper-case hex characters.
        Dim bytes(16) As Byte
        ob.GetBytes(bytes)
        For Each thebyte As Byte In bytes
            md5result = md5result + thebyte.ToString("X2")
        Next


        Return md5result
    End Function
    Friend Function getMD5Hash(ByVal strToHash As String) As String
        Dim md5Obj As New System.Security.Cryptography.MD5CryptoServiceProvider()
        ' Encoding.ASCII turns each non-ASCII character into '?', so such inputs hash as if they
        ' held that character. The result is 32 lower-case hex characters.
        Dim bytesToHash() As Byte = System.Text.Encoding.ASCII.GetBytes(strToHash)
        bytesToHash = md5Obj.ComputeHash(bytesToHash)
        Dim strResult As String = ""
        For Each b As Byte In bytesToHash
            strResult += b.ToString("x2")
        Next
        Return strResult
    End Function
    Function DecryptRJ256(ByVal prm_text_to_decrypt As String) As String

        Dim sEncryptedString As String = prm_text_to_decrypt

        Dim myRijndael As New System.Security.Cryptography.RijndaelManaged
        ' Padding, mode, sizes, key and IV must all match EncryptRJ256, or the output is garbage.
        myRijndael.Padding = Security.Cryptography.PaddingMode.Zeros
        myRijndael.Mode = Security.Cryptography.CipherMode.CBC
        myRijndael.KeySize = 256
        myRijndael.BlockSize = 256

        Dim key() As Byte
        Dim IV() As Byte

        key = System.Text.Encoding.ASCII.GetBytes(sKy)
        IV = System.Text.Encoding.ASCII.GetBytes(sIV)
        Dim encryptor As System.Security.Cryptography.ICryptoTransform = myRijndael.CreateDecryptor(key, IV)

        Dim sEncrypted As String = sEncryptedString
        'convert our encrypted text from a base64 string to bytes
        Dim encryptedBytes() As Byte = System.Convert.FromBase64String(sEncrypted)
        ' Zero padding is never stripped, so any zero bytes left in this buffer end up as NUL
        ' characters in the returned string.
        Dim fromEncrypt() As Byte = New Byte(encryptedBytes.Length) {}

        Dim msEncrypt As New System.IO.MemoryStream(encryptedBytes)

        'pass our encrypted data into a CryptoStream
        Dim csEncrypt As New System.Security.Cryptography.CryptoStream(msEncrypt, encryptor, Security.Cryptography.CryptoStreamMode.Read)
        'read the bytes back into the crypto stream (decrypting them)
        csEncrypt.Read(fromEncrypt, 0, fromEncrypt.Length)
        'convert decrypted data from bytes to string

        Return System.Text.Encoding.ASCII.GetString(fromEncrypt)
    End Function
    ''' <summary>
    ''' Text is ASCII-encoded, zero-padded to 32-byte blocks and returned as Base64. For example, a
    ''' 10-character input fills one block of 32 bytes, which encodes to 44 Base64 characters.
    ''' </summary>
    Function EncryptRJ256(ByVal prm_text_to_encrypt As String) As String
        Dim sToEncrypt As String = prm_text_to_encrypt

        Dim myRijndael As New System.Security.Cryptography.RijndaelManaged
        myRijndael.Padding = Security.Cryptography.PaddingMode.Zeros
        myRijndael.Mode = Security.Cryptography.CipherMode.CBC
        myRijndael.KeySize = 256
        myRijndael.BlockSize = 256

        Dim encrypted() As Byte
        Dim toEncrypt() As Byte
        Dim key() As Byte
        Dim IV() As Byte

        key = System.Text.Encoding.ASCII.GetBytes(sKy)
        IV = System.Text.Encoding.ASCII.GetBytes(sIV)

        Dim encryptor As System.Security.Cryptography.ICryptoTransform = myRijndael.CreateEncryptor(key, IV)

        'used to stream the data to and from memory as it is encrypted and decrypted
        Dim msEncrypt As New System.IO.MemoryStream()

        'used to stream the data in and out of the CryptoStream
        Dim csEncrypt As New System.Security.Cryptography.CryptoStream(msEncrypt, encryptor, Security.Cryptography.CryptoStreamMode.Write)

        'convert the data to a byte array.
        toEncrypt = System.Text.Encoding.ASCII.GetBytes(sToEncrypt)

        'write the data to the encryption stream
        csEncrypt.Write(toEncrypt, 0, toEncrypt.Length)
        ' FlushFinalBlock pads and writes the last block; without it, the MemoryStream would be
        ' missing that block.
        csEncrypt.FlushFinalBlock()

        'write the data out as a byte array and convert it 
        'to a safe string so that it can be transported anywhere
        Return System.Convert.ToBase64String(msEncrypt.ToArray())

    End Function
End Class
