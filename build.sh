#!/usr/bin/env bash
# Builds both libraries, the stand-ins, the tests and the example, then runs every test under
# Xvfb with Mono. The xunit summary is written to tests/results.txt.
set -eo pipefail
cd "$(dirname "$0")"
export MONO_IOMAP=all
for p in tests/WinForm.Tests/WinForm.Tests.csproj tests/App.Tests/App.Tests.vbproj example/Example.csproj; do
  dotnet build "$p" -nologo -v q
done
# Mono's file dialog hangs when the folder it saved as last used is gone: start it afresh.
rm -f "$HOME/.mono/mwf_config"
runner="$(dotnet nuget locals global-packages -l | sed 's/^global-packages: //')/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a mono "$runner" tests/WinForm.Tests/bin/WinForm.Tests/WinForm.Tests.dll \
  tests/App.Tests/bin/App.Tests/App.Tests.dll -parallel none -noshadow 2>&1 | tee tests/results.txt
