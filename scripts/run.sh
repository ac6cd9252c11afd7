#!/usr/bin/env bash
# Builds, starts what the program needs (scripts/services.sh) and opens a screen:
#   bash scripts/run.sh FrmJPSZ
# or runs the MzInterface example:
#   bash scripts/run.sh example MZ001 H0001 "门诊统筹结算单"
#   bash scripts/run.sh example zcjm toSettleAccounts "<xml/>"
top=$(cd "$(dirname "$0")/.." && pwd)
dotnet build "$top/Member.slnx" -nologo -v q >/dev/null || dotnet build "$top/Member.slnx" -nologo -v q || exit 1
source "$top/scripts/services.sh"
if [ "$1" = example ]; then
  shift
  exec mono "$top/002_MzInterface/example/bin/Debug/net48/Example.exe" "$@"
fi
exec mono "$top/001_Member/src/bin/Debug/net48/Member.exe" "$@"
