Imports System.Runtime.CompilerServices

'FZ_MainForm の Friend メンバー(ExitCode, wndImage, ImageLayout, lstUnitList 等)を使うアセンブリ
<Assembly: InternalsVisibleTo("FZ-Main")>
<Assembly: InternalsVisibleTo("FZ_Operation")>
