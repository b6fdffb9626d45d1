# Sourced by start.sh and test.sh: the environment the program runs in here (README). The stand-ins
# read the stand-in network from BRAVONO_NETWORK; the program runs in the admin-share working
# folder BRAVONO_SHARE, made anew from the stand-in PCs' files.
top=$(cd "$(dirname "${BASH_SOURCE[0]}")/.." && pwd)
export BRAVONO_NETWORK="$top/stubs/network"
export BRAVONO_SHARE="$top/run"
# Mono's local event log store holds the local stand-in PC's logs
export MONO_EVENTLOG_TYPE="local:$BRAVONO_NETWORK/WS7/eventlog"
export PATH="$top/stubs/bin:$PATH"
export TEMP=/tmp TMP=/tmp
# the local stand-in PC's Windows variables, which local paths expand
export SystemDrive='C:' SystemRoot='C:\Windows' windir='C:\Windows' ProgramFiles='C:\Program Files'
export MONO_HELP_VIEWER=xchm
# the native stand-ins, for test hosts run from another folder than BRAVONO.exe's
export LD_LIBRARY_PATH="$top/src/bin/Debug/net48${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
bash "$top/stubs/share.sh" "$BRAVONO_SHARE"
# Mono's Process.Start runs a URL as a program of that name: the About links' mail client and browser
mkdir -p "$BRAVONO_SHARE/http:"
ln -sf "$top/stubs/bin/mail-client" "$BRAVONO_SHARE/mailto:author@mail.example"
ln -sf "$top/stubs/bin/browser" "$BRAVONO_SHARE/http:/www.homepage.example"
cp "$top/src/bin/Debug/net48/BRAVONO.chm" "$BRAVONO_SHARE/" 2>/dev/null || true
