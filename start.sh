#!/usr/bin/env bash
# Builds NCov and the tianapi stand-in, starts the stand-in with the key that the program sends, and
# starts NCov under Mono with its requests sent through the stand-in as a web proxy.
set -euo pipefail
cd "$(dirname "$0")"
dotnet build src/NCov.vbproj -nologo -v q
dotnet build stubs/TianApi/TianApi.vbproj -nologo -v q
port=${TIANAPI_PORT:-8091}
mono stubs/TianApi/bin/Debug/net48/TianApi.exe "$port" YOUR_TIANAPI_KEY &
standin=$!
trap 'kill $standin' EXIT
sleep 1
http_proxy=http://127.0.0.1:$port MONO_IOMAP=all mono src/bin/Debug/net48/NCov.exe
