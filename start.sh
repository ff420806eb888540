#!/usr/bin/env bash
# Starts the program under Mono. As an installer would, it first creates the program's empty
# registry key (HKLM\SOFTWARE\NorvaRix Software Design\DataPro) in Mono's machine registry
# where it does not exist yet; it writes no value. Run it on a display, or under xvfb-run.
set -euo pipefail
here=$(cd "$(dirname "$0")" && pwd)
registry=${MONO_REGISTRY_PATH:-/etc/mono/registry}
mkdir -p "$registry/LocalMachine/software/norvarix software design/datapro"
export MONO_IOMAP=all
exec mono "$here/src/bin/Debug/net48/WindowsApplication4.exe" "$@"
