' Adds and removes an Explorer context-menu entry for all files under HKEY_CLASSES_ROOT. Its
' command runs this executable with the clicked file's path as the argument.
Imports Microsoft.Win32

Module Module1

	Friend Sub addReg()

		Dim menuKey, commandKey As RegistryKey

		menuKey = Registry.ClassesRoot.CreateSubKey("*\shell\DrataLor")

		menuKey.SetValue("", "Get MD5 Hash")
		menuKey.Close()

		commandKey = Registry.ClassesRoot.CreateSubKey("*\shell\DrataLor\command")

		' Both are quoted, so paths with spaces stay whole.
		commandKey.SetValue("", """" & System.Windows.Forms.Application.ExecutablePath & """ ""%1""")
		commandKey.Close()

	End Sub

	Friend Sub delReg()

		' Deletes the menu entry together with its command subkey.
		Registry.ClassesRoot.DeleteSubKeyTree("*\shell\DrataLor")

	End Sub

End Module
