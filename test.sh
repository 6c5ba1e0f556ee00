#!/bin/bash
# Builds every part and runs the tests under Xvfb and Mono (the README's test command).
set -e
cd "$(dirname "${BASH_SOURCE[0]}")"
LAYOUT_ONLY=1 bash start.sh            # default printer, fonts, registry path
export DOTNET_CLI_UI_LANGUAGE=en LANG=ja_JP.UTF-8 MONO_IOMAP=all FONTCONFIG_FILE="$PWD/setup/fonts.conf" MONO_REGISTRY_PATH="$PWD/run/registry"
dotnet build Clinic.slnx
xvfb-run -a -s "-screen 0 1280x1024x24" dotnet test Clinic.slnx --no-build "$@"
