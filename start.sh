#!/usr/bin/env bash
# Starts the program under Mono. As an installer would, it first creates the program's empty
# registry key (HKLM\SOFTWARE\NorvaRix Software Design\DataPro) in Mono's machine registry
# where it does not exist yet; it writes no value. Run it on a display, or under xvfb-run.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
registry=${MONO_REGISTRY_PATH:-/etc/mono/registry}
mkdir -p "$registry/LocalMachine/software/norvarix software design/datapro"
# The media player stand-in (stubs/WMPLib.vb) counts as installed: its version value, as a
# player's installer leaves it, which the program checks before it offers CD burning and ripping.
player="$registry/LocalMachine/software/microsoft/mediaplayer/playerupgrade"
if [ ! -e "$player/values.xml" ]; then
    mkdir -p "$player"
    printf '<values>\n<value name="PlayerVersion"\ntype="string">12.0</value>\n</values>\n' > "$player/values.xml"
fi
export MONO_IOMAP=all
exec mono "$here/src/bin/Debug/net48/WindowsApplication4.exe" "$@"
