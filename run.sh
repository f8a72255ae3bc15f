#!/bin/bash
# Starts the program: builds it, prepares the registry key that an install leaves (unregistered:
# 注册码 empty) where there is none, and runs it under Mono.
set -e
cd "$(dirname "$0")"
dotnet build src/part.vbproj -nologo -v q
key="/etc/mono/registry/LocalMachine/software/telveren/《belnerix》门诊收费系统"
if [ ! -f "$key/values.xml" ]; then
  mkdir -p "$key"
  printf '<values>\n<value name="注册码" type="string"></value>\n</values>\n' > "$key/values.xml"
fi
[ "$1" = "--prepare" ] && exit 0
export MONO_IOMAP=all
exec mono src/bin/Debug/net48/MZSF.exe "$@"
