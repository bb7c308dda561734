# Sourced by the README's start and test commands (bash): builds the WMI stand-in and puts it, and
# the Windows programs' stand-ins in stubs/bin, where Mono finds them.
stubs=$(cd "$(dirname "${BASH_SOURCE[0]}")" && pwd)
dotnet build -nologo -v q "$stubs/System.Management" -o "$stubs/System.Management/out" > /dev/null || return 1
# The Windows Update page's name holds a colon, which a Windows checkout can't hold: linked here.
ln -sf winprog "$stubs/bin/ms-settings:windowsupdate"
export MONO_PATH="$stubs/System.Management/out" PATH="$stubs/bin:$PATH"
