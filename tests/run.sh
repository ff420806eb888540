#!/usr/bin/env bash
# Builds the program, its stubs and the tests, then runs the tests under Mono in Xvfb.
# The xunit console runner is copied beside the tests, so that Application.StartupPath is
# the folder that holds the program's data files, as it is for the program itself.
set -euo pipefail
cd "$(dirname "$0")/.."
dotnet build tests/Tests.vbproj -nologo -v q
out=tests/bin/Debug/net48
cp "${NUGET_PACKAGES:-$HOME/.nuget/packages}"/xunit.runner.console/2.9.3/tools/net48/* "$out"/
# The tests run in the runner's own application domain, so the runner reads the tests' config
# (the program's appSettings and binding redirects).
cp "$out"/WindowsApplication4.Tests.dll.config "$out"/xunit.console.exe.config
export MONO_IOMAP=all
# The tests' own machine registry, with the program's key as an installer leaves it.
export MONO_REGISTRY_PATH=$(mktemp -d)
mkdir -p "$MONO_REGISTRY_PATH/LocalMachine/software/norvarix software design/datapro"
cd "$out"
rm -f results.xml
timeout 1800 xvfb-run -a -s "-screen 0 1280x1024x24" mono xunit.console.exe WindowsApplication4.Tests.dll -noshadow -parallel none -appdomains denied -xml results.xml "$@" || true
# The results decide: Mono may crash while it finalizes Windows Forms objects at exit, after the
# runner has written them, and a run that ended early (the program's End) writes none.
if [ -s results.xml ] && grep -q 'total="[1-9]' results.xml && ! grep -qE '(failed|errors)="[1-9]' results.xml; then
    echo "$(grep -o '<assembly [^>]*' results.xml | sed -n 's/.* passed="\([0-9]*\)".*/\1/p') passed, 0 failed"
    exit 0
fi
echo "the tests failed or did not finish" >&2
exit 1
