#!/usr/bin/env bash
# Builds the chat-client stand-in (stubs/) and runs both programs' tests, or starts a card with it.
#   ./run.sh test    build everything and run all tests (needs DISPLAY, e.g. Xvfb)
#   ./run.sh 001     start 001_PokerSlotsCard
#   ./run.sh 002     start 002_PokerSlotsCardBRILEVIO
set -euo pipefail
cd "$(dirname "$0")"
mkdir -p stubs/build
gcc -shared -fPIC -O2 -Wall -o stubs/build/libvzdapiold.so stubs/vzdapi.c
cp stubs/build/libvzdapiold.so stubs/build/libvzdapi.so
export LD_LIBRARY_PATH="$PWD/stubs/build${LD_LIBRARY_PATH:+:$LD_LIBRARY_PATH}"
export FONTCONFIG_FILE="$PWD/fonts.conf"
case "${1:-}" in
    test)
        dotnet test 001_PokerSlotsCard/test
        dotnet test 002_PokerSlotsCardBRILEVIO/test ;;
    001)
        dotnet build -v q -nologo 001_PokerSlotsCard/src
        exec mono 001_PokerSlotsCard/src/bin/Debug/net48/PokerSlotsCard.exe ;;
    002)
        dotnet build -v q -nologo 002_PokerSlotsCardBRILEVIO/src
        exec mono 002_PokerSlotsCardBRILEVIO/src/bin/Debug/net48/PokerSlotsCardBRILEVIO.exe ;;
    *)
        echo "usage: $0 test|001|002" >&2
        exit 2 ;;
esac
