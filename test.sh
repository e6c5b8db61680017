#!/usr/bin/env bash
# Installs what is missing (Debian), builds SOLDERIO and its tests, runs the tests under Xvfb with Mono.
# Prints "N passed, N failed" last; exits non-zero when a test fails.
set -euo pipefail
cd "$(dirname "$0")"
source ./deps.sh
# The users' culture, Spanish (Colombia): dates day/month/year, decimal comma (Mono carries its data).
unset LC_ALL
export LANG=es_CO.UTF-8
dotnet build tests/SOLDERIO.Tests/SOLDERIO.Tests.vbproj -c Release -nologo -v q
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
rm -f test-results.xml
set +e
MONO_IOMAP=all xvfb-run -a -s "-screen 0 1280x1024x24" mono "$runner" \
    tests/SOLDERIO.Tests/bin/Release/net48/SOLDERIO.Tests.dll -parallel none -noshadow -xml test-results.xml "$@"
code=$?
set -e
if [ -f test-results.xml ]; then
    passed=$(grep -o '<assembly [^>]*' test-results.xml | grep -o ' passed="[0-9]*"' | grep -o '[0-9]*' | paste -sd+ | bc)
    failed=$(grep -o '<assembly [^>]*' test-results.xml | grep -o ' failed="[0-9]*"' | grep -o '[0-9]*' | paste -sd+ | bc)
    echo "${passed:-0} passed, ${failed:-0} failed"
fi
exit $code
