#!/bin/bash
# Starts the program: installs what it needs from Debian's packages, builds it, prepares the
# registry key that an install leaves (unregistered: 注册码 empty) where there is none, and runs
# it under Mono. With --prepare it stops before the run.
set -e
cd "$(dirname "$0")"
pkgs="mono-runtime mono-devel libmono-system-windows-forms4.0-cil libmono-system-data4.0-cil libmono-sqlite4.0-cil libgdiplus xvfb xauth sqlite3"
if ! dpkg -s $pkgs >/dev/null 2>&1; then
  apt-get update -qq
  DEBIAN_FRONTEND=noninteractive apt-get install -y -qq $pkgs >/dev/null
fi
dotnet build src/part.vbproj -nologo -v q
key="/etc/mono/registry/LocalMachine/software/telveren/《belnerix》门诊收费系统"
if [ ! -f "$key/values.xml" ]; then
  mkdir -p "$key"
  printf '<values>\n<value name="注册码" type="string"></value>\n</values>\n' > "$key/values.xml"
fi
[ "$1" = "--prepare" ] && exit 0
export MONO_IOMAP=all
exec mono src/bin/Debug/net48/MZSF.exe "$@"
