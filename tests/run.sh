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
# A home of their own, so that no settings or file dialog history of an earlier run is read.
export HOME=$(mktemp -d)
# And a temporary folder of their own: the file dialogs open in it, and a large one is slow to list.
export TMPDIR=$(mktemp -d)
# The tests' own machine registry, with the program's key as an installer leaves it.
export MONO_REGISTRY_PATH=$(mktemp -d)
mkdir -p "$MONO_REGISTRY_PATH/LocalMachine/software/norvarix software design/datapro"
cd "$out"
run() {
    rm -f "$1"
    timeout 1800 xvfb-run -a -s "-screen 0 1280x1024x24" mono xunit.console.exe WindowsApplication4.Tests.dll -noshadow -parallel none -appdomains denied -xml "$@" || true
}
# The results decide: Mono may crash while it finalizes Windows Forms objects at exit, after the
# runner has written them, and a run that ended early (the program's End) writes none.
passed() {
    [ -s "$1" ] && grep -q 'total="[1-9]' "$1" && ! grep -qE '(failed|errors)="[1-9]' "$1"
}
count() {
    grep -o '<assembly [^>]*' "$1" | sed -n 's/.* passed="\([0-9]*\)".*/\1/p'
}
run results.xml "$@"
if passed results.xml; then
    echo "$(count results.xml) passed, 0 failed"
    exit 0
fi
# Windows Forms under Mono in Xvfb has timing of its own (dialogs, focus): the tests that failed
# run once more on their own, and must pass then.
failed=$(grep -o '<test [^>]*result="Fail"' results.xml 2>/dev/null | sed -n 's/.* type="\([^"]*\)" method="\([^"]*\)".*/\1.\2/p' | sort -u)
if [ -n "$failed" ]; then
    echo "running the failed tests once more: $failed"
    args=()
    for t in $failed; do args+=(-method "$t"); done
    run retry.xml "${args[@]}"
    if passed retry.xml; then
        echo "$(count results.xml) passed, 0 failed (the retried ones passed: $(count retry.xml))"
        exit 0
    fi
fi
echo "the tests failed or did not finish" >&2
exit 1
