#!/bin/bash
# Starts 001_AstrogateStars ("bash start.sh 001") or 002_WindowsApplication1 ("bash start.sh 002")
# in the working folder run/, which both share: MultiStarOrbiter.ini, MultiStarOrbiter.mdb (made
# from 002's MultiStarOrbiter.sql when none is there) and run/Orbiter, the simulator's stand-in.
set -e
cd "$(dirname "$0")"
case "$1" in
  001) project=001_AstrogateStars/src/AstrogateStars ;;
  002) project=002_WindowsApplication1/src/WindowsApplication1 ;;
  *) echo "usage: bash start.sh 001|002"; exit 2 ;;
esac
exe=$(dirname $project)/bin/Debug/net48/$(basename $project).exe
dotnet build -v q "$project.vbproj" > /dev/null
mkdir -p run
[ -d run/Orbiter ] || cp -r stubs/Orbiter run/Orbiter
[ -f run/MultiStarOrbiter.mdb ] || sqlite3 run/MultiStarOrbiter.mdb < 002_WindowsApplication1/src/MultiStarOrbiter.sql
cd run
MONO_IOMAP=all exec mono "../$exe"
