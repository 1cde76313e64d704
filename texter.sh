#!/bin/sh
# Builds and starts Texter under Mono: "./texter.sh [file]" starts it (on Xvfb when no display is
# set) and "./texter.sh test" builds it and runs the tests. Both first put in place what Texter
# needs and the stand-ins for the Windows hosts it hands work to (stubs/setup.sh).
set -e
top=$(cd "$(dirname "$0")" && pwd)
"$top/stubs/setup.sh"
export MONO_IOMAP=all
if [ "$1" = test ]; then
    # The tests keep a registry of their own (Mono reads the machine registry from
    # MONO_REGISTRY_PATH), so the user's options and file classes stay as they are. The msinfo
    # stand-in is registered there too.
    export MONO_REGISTRY_PATH="$top/tests/bin/registry"
    rm -rf "$MONO_REGISTRY_PATH"
    mono "$top/stubs/msinfo/bin/Debug/net48/msinfo.exe" --register
    exec xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test "$top/tests"
fi
dotnet build "$top/src" -nologo -v q
if [ -z "$DISPLAY" ]; then
    exec xvfb-run -a -s "-screen 0 1280x1024x24" mono "$top/src/bin/Debug/net48/Texter.exe" "$@"
fi
exec mono "$top/src/bin/Debug/net48/Texter.exe" "$@"
