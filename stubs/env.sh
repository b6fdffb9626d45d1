# Sourced by start.sh and test.sh: the environment the program runs in here (README). The stand-ins
# read the stand-in network from BRAVONO_NETWORK; the program runs in the admin-share working
# folder BRAVONO_SHARE, made anew from the stand-in PCs' files.
top=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
export BRAVONO_NETWORK="$top/stubs/network"
export BRAVONO_SHARE="$top/run"
export PATH="$top/stubs/bin:$PATH"
export TEMP=/tmp TMP=/tmp
# the local stand-in PC's Windows variables, which local paths expand
export SystemDrive='C:' SystemRoot='C:\Windows' windir='C:\Windows' ProgramFiles='C:\Program Files'
[ -x "$top/stubs/share.sh" ] && bash "$top/stubs/share.sh" "$BRAVONO_SHARE"
mkdir -p "$BRAVONO_SHARE"
