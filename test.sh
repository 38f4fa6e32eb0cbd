#!/usr/bin/env bash
# Builds the site and the tests, then runs the tests under Mono with NUnit's console runner.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/App.vbproj -nologo -v quiet
dotnet build tests/Tests.vbproj -nologo -v quiet
runner=$(dotnet msbuild tests/Tests.vbproj -getProperty:PkgNUnit_ConsoleRunner)/tools/nunit3-console.exe
mono "$runner" tests/bin/Tests.dll --inprocess --work=tests/bin "$@"
