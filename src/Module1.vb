Imports Microsoft.Win32

Module Module1

	Friend Sub addReg()

		Dim appkey, Appkey2 As RegistryKey

		appkey = Registry.ClassesRoot.CreateSubKey("*\shell\DrataLor")

		' Empty name sets the default value: the menu text.
		appkey.SetValue("", "Get MD5 Hash")
		appkey.Close()

		Appkey2 = Registry.ClassesRoot.CreateSubKey("*\shell\DrataLor\command")

		' Both are quoted, so paths with spaces stay whole.
		Appkey2.SetValue("", """" & System.Windows.Forms.Application.ExecutablePath & """ ""%1""")
		Appkey2.Close()

	End Sub

	Friend Sub delReg()

		' Throws if the entry was never added.
		Registry.ClassesRoot.DeleteSubKeyTree("*\shell\DrataLor")

	End Sub

End Module
