#!/usr/bin/env bash
# Installs, builds the whole solution and runs every test under mono and Xvfb.
set -euo pipefail
cd "$(dirname "$0")"
bash install.sh
dotnet build MCEStatus.slnx
runner="${NUGET_PACKAGES:-$HOME/.nuget/packages}/xunit.runner.console/2.9.3/tools/net48/xunit.console.exe"
xvfb-run -a mono "$runner" \
  WindowsApplication1.IIPSVariableManager/Tests/bin/Debug/net48/WindowsApplication1IIPSVariableM.Tests.dll \
  WindowsApplication1/Tests/bin/Debug/net48/WindowsApplication1.Tests.dll \
  -parallel none -noshadow < /dev/null
