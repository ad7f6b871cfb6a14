#!/usr/bin/env bash
# Starts Password Form Builder under Mono, with the stand-in of the maker's server (stubs/)
# listening on this machine and http_proxy pointing the program at it.
set -e
cd "$(dirname "$0")"
port=${STUB_PORT:-8765}
dotnet build stubs -nologo -v q
dotnet build src -nologo -v q
mono stubs/bin/Debug/net48/ApiStub.exe "$port" 1.1 &
stub=$!
trap 'kill $stub' EXIT
http_proxy=http://127.0.0.1:$port mono src/bin/Debug/net48/PasswordFormBuilder.exe
