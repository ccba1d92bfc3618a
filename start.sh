#!/usr/bin/env bash
# Builds the program and its stand-ins from stubs/, then starts the program with them: the
# internet stand-in on 127.0.0.1:${INTERNET_PORT:-8089} as its http_proxy (INTERNET=off leaves
# it stopped), and the stand-in for the browser engine and the translator page.
set -e
cd "$(dirname "$0")"
for project in src stubs/internet stubs/mono-webkit; do
  dotnet build "$project" -nologo -v q
done
port=${INTERNET_PORT:-8089}
if [ "${INTERNET:-on}" != off ]; then
  mono stubs/internet/bin/Debug/net48/Internet.exe "$port" &
  trap 'kill $!' EXIT
  until (echo > "/dev/tcp/127.0.0.1/$port") 2>/dev/null; do sleep 0.2; done
fi
http_proxy="http://127.0.0.1:$port" MONO_BROWSER_ENGINE=webkit MONO_PATH="$PWD/stubs/mono-webkit/bin/Debug/net48" \
  mono src/bin/Debug/net48/SinhalaSubMachinev2.exe
